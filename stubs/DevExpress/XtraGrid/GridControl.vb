' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
    End Class

    Public Class ControlNavigatorButtons
        Public ReadOnly Property Append As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property Remove As New NavigatorButton
    End Class

    ''' <summary>The record counter under the grid ("Riadok {0} z {1}").</summary>
    Public Class ControlNavigator
        Public ReadOnly Property Buttons As New ControlNavigatorButtons
        Public Property TextStringFormat As String = "Record {0} of {1}"
    End Class

    ''' <summary>
    ''' Shows its main GridView over a DataGridView in virtual mode: the optional auto-filter row, the
    ''' shown rows, the row being added, a footer with the column totals and the record counter. Keys,
    ''' drag and drop of the inner grid are raised as the control's own events.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -999997
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private ReadOnly cells As New GridCells
        Private ReadOnly footer As New FooterPanel
        Private ReadOnly counter As New Label With {.Dock = DockStyle.Bottom, .Height = 18, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft}
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private syncing As Boolean
        Private syncPending As Boolean
        Private layoutDirty As Boolean = True
        Private editCell As Point = New Point(-1, -1)
        Private cellEditor As BaseEdit
        Private cellEditorHandle As Integer
        Private cellEditorColumn As GridColumn
        Private cellEditorOldValue As Object
        Private refusedError As String
        Friend InitCount As Integer

        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public ReadOnly Property ViewCollection As New ViewRepositoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property UseEmbeddedNavigator As Boolean

        ''' <summary>A lookup's drop-down grid: rows are picked, not edited, and the data source's position is left alone.</summary>
        Friend Property PickOnly As Boolean

        Public Sub New()
            Size = New Size(400, 200)
            footer.Owner = Me
            With cells
                .Dock = DockStyle.Fill
                .VirtualMode = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AutoGenerateColumns = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                .RowHeadersWidth = 24
                .BackgroundColor = SystemColors.Window
            End With
            Controls.Add(cells)
            Controls.Add(footer)
            Controls.Add(counter)
            AddHandler cells.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler cells.CellValuePushed, AddressOf OnCellValuePushed
            AddHandler cells.CellFormatting, AddressOf OnCellFormatting
            AddHandler cells.CellErrorTextNeeded, AddressOf OnCellErrorTextNeeded
            AddHandler cells.CellBeginEdit, AddressOf OnCellBeginEdit
            AddHandler cells.CellEndEdit, Sub() editCell = New Point(-1, -1)
            AddHandler cells.CellClick, AddressOf OnCellClick
            AddHandler cells.CellMouseClick, AddressOf OnCellMouseClick
            AddHandler cells.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler cells.SelectionChanged, AddressOf OnGridSelectionChanged
            AddHandler cells.ColumnHeaderMouseClick, AddressOf OnColumnHeaderMouseClick
            AddHandler cells.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            AddHandler cells.Scroll, Sub()
                                         CloseCellEditor()
                                         footer.Invalidate()
                                     End Sub
            AddHandler cells.DataError, Sub(s, e) e.ThrowException = False
            AddHandler cells.MouseDown, AddressOf OnCellsMouseDown
            AddHandler cells.MouseUp, AddressOf OnCellsMouseUp
            AddHandler cells.DoubleClick, AddressOf OnCellsDoubleClick
            AddHandler cells.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler cells.KeyPress, AddressOf OnCellsKeyPress
            AddHandler cells.DragEnter, Sub(s, e) OnDragEnter(e)
            AddHandler cells.DragOver, Sub(s, e) OnDragOver(e)
            AddHandler cells.DragDrop, Sub(s, e) OnDragDrop(e)
            AddHandler cells.DragLeave, Sub(s, e) OnDragLeave(e)
            AddHandler cells.HandleCreated, Sub() ScheduleSync()
        End Sub

#Region "binding"

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                RefreshViews()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                RefreshViews()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If _mainView Is value Then Return
                CloseCellEditor()
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    value.GridControl = Me
                End If
                layoutDirty = True
                RefreshViews()
            End Set
        End Property

        Public ReadOnly Property FocusedView As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Private ReadOnly Property View As GridView
            Get
                Return TryCast(_mainView, GridView)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount = Math.Max(0, InitCount - 1)
            If InitCount = 0 Then RefreshViews()
        End Sub

        Private Sub RefreshViews()
            If _mainView IsNot Nothing Then _mainView.RefreshData()
            If View IsNot Nothing AndAlso InitCount = 0 Then View.EnsureRows()
            ScheduleSync()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            RefreshViews()
        End Sub

        Public Overrides Property AllowDrop As Boolean
            Get
                Return MyBase.AllowDrop
            End Get
            Set(value As Boolean)
                MyBase.AllowDrop = value
                cells.AllowDrop = value
            End Set
        End Property

        ''' <summary>The view stops listening to the data source with the control gone.</summary>
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso View IsNot Nothing AndAlso View.GridControl Is Me Then View.ReleaseData()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            cells.Focus()
        End Sub

#End Region

#Region "keeping the inner grid in step with the view"

        ''' <summary>Brings the inner grid up to date once the current message is done.</summary>
        Friend Sub ScheduleSync()
            If syncPending OrElse InitCount > 0 Then Return
            If Not IsHandleCreated Then Return
            syncPending = True
            BeginInvoke(New MethodInvoker(AddressOf SyncNow))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ScheduleSync()
        End Sub

        Friend Sub OnColumnChanged(column As GridColumn, layout As Boolean)
            If column IsNot Nothing AndAlso Not layout AndAlso Not layoutDirty Then
                For Each c As DataGridViewColumn In cells.Columns
                    If c.Tag Is column Then
                        c.HeaderText = column.GetCaption()
                        If c.Width <> column.Width Then c.Width = Math.Max(column.Width, 5)
                        cells.InvalidateColumn(c.Index)
                        Return
                    End If
                Next
                Return
            End If
            layoutDirty = True
            If _mainView IsNot Nothing Then _mainView.RefreshData()
            ScheduleSync()
        End Sub

        ''' <summary>The offset of the first data row in the inner grid (1 with the auto-filter row).</summary>
        Private ReadOnly Property FirstDataRow As Integer
            Get
                Return If(View IsNot Nothing AndAlso View.OptionsView.ShowAutoFilterRow, 1, 0)
            End Get
        End Property

        Friend Function HandleAt(rowIndex As Integer) As Integer
            Dim v = View
            If v Is Nothing OrElse rowIndex < 0 Then Return InvalidRowHandle
            If rowIndex < FirstDataRow Then Return AutoFilterRowHandle
            Dim h = rowIndex - FirstDataRow
            If h < v.RowCount Then Return h
            If h < v.ShownRowCount Then Return NewItemRowHandle
            Return InvalidRowHandle
        End Function

        Private Function RowIndexOf(rowHandle As Integer) As Integer
            Dim v = View
            If v Is Nothing Then Return -1
            If rowHandle = AutoFilterRowHandle Then Return If(FirstDataRow = 1, 0, -1)
            If rowHandle = NewItemRowHandle Then Return If(v.ShownRowCount > v.RowCount, FirstDataRow + v.RowCount, -1)
            If rowHandle < 0 OrElse rowHandle >= v.RowCount Then Return -1
            Return FirstDataRow + rowHandle
        End Function

        Private Function ColumnAt(columnIndex As Integer) As GridColumn
            If columnIndex < 0 OrElse columnIndex >= cells.Columns.Count Then Return Nothing
            Return TryCast(cells.Columns(columnIndex).Tag, GridColumn)
        End Function

        Private Function ColumnIndexOf(column As GridColumn) As Integer
            For Each c As DataGridViewColumn In cells.Columns
                If c.Tag Is column Then Return c.Index
            Next
            Return -1
        End Function

        ''' <summary>Brings the inner grid up to date with the view: columns, row count, focus, selection, footer.</summary>
        Friend Sub SyncNow()
            syncPending = False
            Dim v = View
            If syncing OrElse InitCount > 0 OrElse IsDisposed Then Return
            CloseCellEditor()
            syncing = True
            Try
                If v Is Nothing Then
                    cells.RowCount = 0
                    Return
                End If
                v.EnsureRows()
                If layoutDirty Then SyncColumns(v)
                Dim count = If(cells.Columns.Count = 0, 0, FirstDataRow + v.ShownRowCount)
                If cells.RowCount <> count Then
                    If cells.IsCurrentCellInEditMode Then cells.CancelEdit()
                    cells.RowCount = count
                End If
                If count > 0 AndAlso FirstDataRow = 1 Then cells.Rows(0).Frozen = True
                cells.MultiSelect = v.OptionsSelection.MultiSelect
                cells.ColumnHeadersVisible = v.OptionsView.ShowColumnHeaders
                footer.Visible = v.OptionsView.ShowFooter
                counter.Visible = UseEmbeddedNavigator
                SyncFocus(v)
                SyncSelection(v)
                UpdateCounter()
                cells.Invalidate()
                footer.Invalidate()
            Finally
                syncing = False
            End Try
        End Sub

        Private Sub SyncColumns(v As GridView)
            layoutDirty = False
            cells.Columns.Clear()
            Dim auto = v.OptionsView.ColumnAutoWidth
            cells.AutoSizeColumnsMode = If(auto, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If v.ColumnPanelRowHeight > 0 Then
                cells.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                cells.ColumnHeadersHeight = v.ColumnPanelRowHeight
            Else
                cells.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            End If
            For Each col In v.VisibleColumns()
                Dim c As New DataGridViewTextBoxColumn With {
                    .HeaderText = col.GetCaption(), .Tag = col, .Name = If(col.Name, ""),
                    .SortMode = DataGridViewColumnSortMode.Programmatic, .ToolTipText = If(col.ToolTip, "")}
                c.Width = Math.Max(col.Width, 5)
                If auto Then c.FillWeight = Math.Max(col.Width, 5)
                Dim head = col.AppearanceHeader
                If head.Font IsNot Nothing Then c.HeaderCell.Style.Font = head.Font
                If head.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap Then c.HeaderCell.Style.WrapMode = DataGridViewTriState.True
                If head.TextOptions.HAlignment <> DevExpress.Utils.HorzAlignment.Default Then
                    c.HeaderCell.Style.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), head.GetContentAlignment().ToString()), DataGridViewContentAlignment)
                End If
                If col.SortOrder <> ColumnSortOrder.None Then
                    c.HeaderCell.SortGlyphDirection = If(col.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, SortOrder.Descending)
                End If
                cells.Columns.Add(c)
            Next
        End Sub

        Private Sub SyncFocus(v As GridView)
            Dim r = RowIndexOf(v.FocusedRowHandle)
            If r < 0 OrElse cells.Columns.Count = 0 Then Return
            Dim c = ColumnIndexOf(v.FocusedColumn)
            If c < 0 Then c = If(cells.CurrentCell IsNot Nothing, cells.CurrentCell.ColumnIndex, 0)
            If cells.CurrentCell Is Nothing OrElse cells.CurrentCell.RowIndex <> r OrElse cells.CurrentCell.ColumnIndex <> c Then
                Try
                    cells.CurrentCell = cells(c, r)
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub

        Private Sub SyncSelection(v As GridView)
            Dim wanted As New HashSet(Of Integer)
            For Each h In v.GetSelectedRows()
                Dim r = RowIndexOf(h)
                If r >= 0 AndAlso r < cells.RowCount Then wanted.Add(r)
            Next
            For Each row In cells.SelectedRows.Cast(Of DataGridViewRow)().ToList()
                If Not wanted.Remove(row.Index) Then row.Selected = False
            Next
            For Each r In wanted
                cells.Rows(r).Selected = True
            Next
        End Sub

        Friend Sub OnFocusChanged()
            If syncing Then Return
            CloseCellEditor()
            syncing = True
            Try
                Dim v = View
                If v IsNot Nothing Then
                    If layoutDirty OrElse cells.RowCount <> If(cells.Columns.Count = 0, 0, FirstDataRow + v.ShownRowCount) Then
                        syncing = False
                        SyncNow()
                        Return
                    End If
                    SyncFocus(v)
                    SyncSelection(v)
                    UpdateCounter()
                End If
            Finally
                syncing = False
            End Try
        End Sub

        Friend Sub OnSelectionChanged()
            If syncing OrElse View Is Nothing Then Return
            syncing = True
            Try
                SyncSelection(View)
            Finally
                syncing = False
            End Try
        End Sub

        Friend Sub InvalidateCells()
            cells.Invalidate()
            footer.Invalidate()
        End Sub

        Private Sub UpdateCounter()
            If Not UseEmbeddedNavigator OrElse View Is Nothing Then Return
            Dim h = View.FocusedRowHandle
            Dim n = View.RowCount
            Try
                counter.Text = String.Format(EmbeddedNavigator.TextStringFormat, If(h >= 0, h + 1, If(h = NewItemRowHandle, n + 1, 0)), n)
            Catch ex As FormatException
                counter.Text = ""
            End Try
        End Sub

        Friend Sub MakeRowVisible(rowHandle As Integer)
            SyncNow()
            Dim r = RowIndexOf(rowHandle)
            If r < 0 Then Return
            If r < cells.FirstDisplayedScrollingRowIndex OrElse r >= cells.FirstDisplayedScrollingRowIndex + cells.DisplayedRowCount(False) Then
                Try
                    cells.FirstDisplayedScrollingRowIndex = r
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub

#End Region

#Region "cells"

        Private Sub OnCellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim v = View
            Dim col = ColumnAt(e.ColumnIndex)
            If v Is Nothing OrElse col Is Nothing Then Return
            Dim h = HandleAt(e.RowIndex)
            If editCell.X = e.ColumnIndex AndAlso editCell.Y = e.RowIndex AndAlso h <> AutoFilterRowHandle Then
                e.Value = GridView.PlainText(v.GetRowCellValue(h, col))
            Else
                e.Value = v.GetRowCellDisplayText(h, col)
            End If
        End Sub

        Private Sub OnCellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim v = View
            Dim col = ColumnAt(e.ColumnIndex)
            If v Is Nothing OrElse col Is Nothing Then Return
            Dim h = HandleAt(e.RowIndex)
            Dim text = Convert.ToString(e.Value)
            If h = AutoFilterRowHandle Then
                BeginInvoke(New MethodInvoker(Sub() v.SetCellFromEditor(h, col, text)))
                Return
            End If
            Try
                v.SetCellFromEditor(h, col, text)
                v.SetColumnError(col, "")
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is OverflowException
                v.SetColumnError(col, ex.Message)
                refusedError = ex.Message
            End Try
        End Sub

        Private Sub OnCellErrorTextNeeded(sender As Object, e As DataGridViewCellErrorTextNeededEventArgs)
            If View IsNot Nothing Then e.ErrorText = View.GetColumnError(HandleAt(e.RowIndex), ColumnAt(e.ColumnIndex))
        End Sub

        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim v = View
            Dim col = ColumnAt(e.ColumnIndex)
            If v Is Nothing OrElse col Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim h = HandleAt(e.RowIndex)
            ' Mono raises no CellErrorTextNeeded: its cell draws the mark and the tooltip from the text it holds.
            cells(e.ColumnIndex, e.RowIndex).ErrorText = v.GetColumnError(h, col)
            If h = AutoFilterRowHandle Then e.CellStyle.BackColor = Color.FromArgb(245, 245, 235)
            Dim app = v.GetCellAppearance(h, col)
            If Not app.BackColor.IsEmpty Then e.CellStyle.BackColor = app.BackColor
            If Not app.ForeColor.IsEmpty Then e.CellStyle.ForeColor = app.ForeColor
            If app.Font IsNot Nothing Then e.CellStyle.Font = app.Font
            Dim t = v.FieldType(col.FieldName)
            Dim align = app.GetContentAlignment(If(t IsNot Nothing AndAlso (t.IsPrimitive OrElse t Is GetType(Decimal)) AndAlso t IsNot GetType(Boolean) AndAlso col.ColumnEdit Is Nothing, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            e.CellStyle.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), align.ToString()), DataGridViewContentAlignment)
        End Sub

        ''' <summary>Whether a cell toggles on a click (a Boolean field without an editor, or a check editor).</summary>
        Private Function IsCheckCell(v As GridView, col As GridColumn) As Boolean
            If col.ColumnEdit IsNot Nothing Then Return TypeOf col.ColumnEdit Is RepositoryItemCheckEdit
            Return v.FieldType(col.FieldName) Is GetType(Boolean)
        End Function

        Private Sub OnCellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim v = View
            Dim col = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            If v Is Nothing OrElse Not v.CanEdit(h, col) Then
                e.Cancel = True
                Return
            End If
            If h <> AutoFilterRowHandle AndAlso (col.ColumnEdit IsNot Nothing OrElse IsCheckCell(v, col)) Then
                e.Cancel = True
                If Not IsCheckCell(v, col) Then BeginInvoke(New MethodInvoker(Sub() ShowCellEditor(h, col)))
                Return
            End If
            editCell = New Point(e.ColumnIndex, e.RowIndex)
        End Sub

        Private Sub OnCellClick(sender As Object, e As DataGridViewCellEventArgs)
            Dim v = View
            Dim col = ColumnAt(e.ColumnIndex)
            If v Is Nothing OrElse col Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim h = HandleAt(e.RowIndex)
            If Not v.CanEdit(h, col) OrElse h <> v.FocusedRowHandle AndAlso h <> AutoFilterRowHandle Then Return
            If h <> AutoFilterRowHandle AndAlso IsCheckCell(v, col) Then
                ToggleCell(v, h, col)
            ElseIf h <> AutoFilterRowHandle AndAlso col.ColumnEdit IsNot Nothing Then
                ShowCellEditor(h, col)
            Else
                cells.BeginEdit(True)
            End If
        End Sub

        Private Sub ToggleCell(v As GridView, h As Integer, col As GridColumn)
            Dim value = v.GetRowCellValue(h, col)
            If col.ColumnEdit Is Nothing Then
                v.SetCellFromEditor(h, col, Not (TypeOf value Is Boolean AndAlso CBool(value)))
                Return
            End If
            Dim check = DirectCast(col.ColumnEdit, RepositoryItemCheckEdit)
            v.SetCellFromEditor(h, col, If(check.IsChecked(value), check.ValueUnchecked, check.ValueChecked))
        End Sub

        ''' <summary>Opens the column's editor over the focused cell; each change of its value is written into the row, and Escape puts back the value the cell held.</summary>
        Friend Sub ShowCellEditor(h As Integer, col As GridColumn)
            CloseCellEditor()
            Dim v = View
            If v Is Nothing OrElse col Is Nothing OrElse col.ColumnEdit Is Nothing Then Return
            Dim r = RowIndexOf(h), c = ColumnIndexOf(col)
            If r < 0 OrElse c < 0 Then Return
            Dim ed = col.ColumnEdit.CreateEditor()
            If ed Is Nothing Then Return
            ed.EditValue = v.GetRowCellValue(h, col)
            ed.Bounds = cells.GetCellDisplayRectangle(c, r, False)
            cellEditor = ed
            cellEditorHandle = h
            cellEditorColumn = col
            cellEditorOldValue = v.GetRowCellValue(h, col)
            AddHandler ed.EditValueChanged, AddressOf OnCellEditorValueChanged
            AddHandler ed.KeyDown, AddressOf OnCellEditorKeyDown
            cells.Controls.Add(ed)
            ed.Focus()
        End Sub

        Private Sub OnCellEditorValueChanged(sender As Object, e As EventArgs)
            If sender Is cellEditor AndAlso View IsNot Nothing Then View.SetCellFromEditor(cellEditorHandle, cellEditorColumn, cellEditor.EditValue)
        End Sub

        Private Sub OnCellEditorKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                e.Handled = True
                RemoveHandler cellEditor.EditValueChanged, AddressOf OnCellEditorValueChanged
                If Not Object.Equals(View.GetRowCellValue(cellEditorHandle, cellEditorColumn), cellEditorOldValue) Then View.SetCellFromEditor(cellEditorHandle, cellEditorColumn, cellEditorOldValue)
                CloseCellEditor()
            End If
        End Sub

        ''' <summary>The key that opens a cell's editor reaches the grid, not the editor: it is typed into the editor once that is open.</summary>
        Private Sub OnCellsKeyPress(sender As Object, e As KeyPressEventArgs)
            If Char.IsControl(e.KeyChar) Then Return
            BeginInvoke(New MethodInvoker(Sub()
                                              If cellEditor Is Nothing Then Return
                                              Dim box As Object = cellEditor.Controls.Cast(Of Control)().FirstOrDefault(Function(c) c.ContainsFocus)
                                              If TypeOf box Is ComboBox OrElse TypeOf box Is TextBox AndAlso Not box.ReadOnly Then box.SelectedText = e.KeyChar.ToString()
                                          End Sub))
        End Sub

        ''' <summary>Return in the cell's editor, or in a text cell being edited, keeps its value and closes it on the same cell (the inner grid would take the key to move down).</summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If keyData <> Keys.Enter OrElse Not cells.IsCurrentCellInEditMode AndAlso (cellEditor Is Nothing OrElse Not cellEditor.ContainsFocus) Then Return MyBase.ProcessCmdKey(msg, keyData)
            CloseCellEditor()
            cells.EndEdit()
            Return True
        End Function

        Friend Sub CloseCellEditor()
            Dim ed = cellEditor
            If ed Is Nothing Then Return
            If ed.ContainsFocus Then cells.Focus()
            cellEditor = Nothing
            RemoveHandler ed.EditValueChanged, AddressOf OnCellEditorValueChanged
            RemoveHandler ed.KeyDown, AddressOf OnCellEditorKeyDown
            cells.Controls.Remove(ed)
            ed.Dispose()
            cells.Invalidate()
        End Sub

        Friend Sub ShowEditor()
            SyncNow()
            Dim v = View
            If v Is Nothing Then Return
            Dim col = v.FocusedColumn
            Dim h = v.FocusedRowHandle
            If Not v.CanEdit(h, col) Then Return
            If col.ColumnEdit IsNot Nothing AndAlso Not IsCheckCell(v, col) Then
                ShowCellEditor(h, col)
            ElseIf Not IsCheckCell(v, col) Then
                cells.Focus()
                cells.BeginEdit(True)
            End If
        End Sub

        Private Sub OnCurrentCellChanged(sender As Object, e As EventArgs)
            If syncing OrElse cells.Quiet > 0 OrElse View Is Nothing OrElse cells.CurrentCell Is Nothing Then Return
            Dim v = View
            Dim col = ColumnAt(cells.CurrentCell.ColumnIndex)
            syncing = True
            Try
                If col IsNot Nothing Then v.FocusedColumn = col
            Finally
                syncing = False
            End Try
            ' the editor's value taken as it closes may add the new item row, which brings the current cell back to the focused column: that is the one moved to
            CloseCellEditor()
            Dim h = HandleAt(cells.CurrentCell.RowIndex)
            If h = v.FocusedRowHandle Then Return
            ' A click with Ctrl or Shift moves the focus and keeps the rows picked so far; the inner grid then adds or takes out the row.
            Dim picked = If(v.OptionsSelection.MultiSelect AndAlso MouseButtons <> MouseButtons.None AndAlso (ModifierKeys And (Keys.Control Or Keys.Shift)) <> Keys.None, cells.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) HandleAt(r.Index)).ToList(), Nothing)
            If Not v.FocusRow(h, False) Then BeginInvoke(New MethodInvoker(Sub() OnFocusChanged()))
            If picked IsNot Nothing Then
                v.SetSelectionFromGrid(picked)
                OnSelectionChanged()
            End If
        End Sub

        Private Sub OnGridSelectionChanged(sender As Object, e As EventArgs)
            If syncing OrElse View Is Nothing OrElse Not View.OptionsSelection.MultiSelect Then Return
            View.SetSelectionFromGrid(cells.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) HandleAt(r.Index)))
        End Sub

        Private Sub OnColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If e.Button <> MouseButtons.Left OrElse col Is Nothing OrElse View Is Nothing Then Return
            View.SortBy(col, If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending))
        End Sub

        Private Sub OnColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            footer.Invalidate()
            If syncing Then Return
            Dim col = TryCast(e.Column.Tag, GridColumn)
            If col Is Nothing OrElse cells.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill Then Return
            syncing = True
            Try
                col.Width = e.Column.Width
            Finally
                syncing = False
            End Try
        End Sub

#End Region

#Region "mouse and hit test"

        ''' <summary>What lies under a point given in this control's client coordinates.</summary>
        Friend Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim info As New GridHitInfo With {.HitPoint = pt}
            Dim v = View
            If v Is Nothing Then Return info
            If syncPending Then SyncNow()
            If footer.Visible AndAlso footer.Bounds.Contains(pt) Then
                info.HitTest = GridHitTest.Footer
                Return info
            End If
            If Not cells.Bounds.Contains(pt) Then Return info
            Dim p = New Point(pt.X - cells.Left, pt.Y - cells.Top)
            Dim ht = cells.HitTest(p.X, p.Y)
            Select Case ht.Type
                Case DataGridViewHitTestType.Cell
                    info.HitTest = GridHitTest.RowCell
                    info.RowHandle = HandleAt(ht.RowIndex)
                    info.Column = ColumnAt(ht.ColumnIndex)
                Case DataGridViewHitTestType.RowHeader
                    info.HitTest = GridHitTest.RowIndicator
                    info.RowHandle = HandleAt(ht.RowIndex)
                Case DataGridViewHitTestType.ColumnHeader
                    info.HitTest = GridHitTest.Column
                    info.Column = ColumnAt(ht.ColumnIndex)
                Case DataGridViewHitTestType.None
                    info.HitTest = GridHitTest.EmptyRow
            End Select
            Return info
        End Function

        Private Function ToClient(e As MouseEventArgs) As MouseEventArgs
            Return New MouseEventArgs(e.Button, e.Clicks, e.X + cells.Left, e.Y + cells.Top, e.Delta)
        End Function

        Private Sub OnCellsMouseDown(sender As Object, e As MouseEventArgs)
            ' the open editor takes the clicks on its own cell: a click that reaches the grid is outside it, and ends its edit with the value taken
            CloseCellEditor()
            If e.Button <> MouseButtons.Right OrElse View Is Nothing Then Return
            Dim hit = CalcHitInfo(New Point(e.X + cells.Left, e.Y + cells.Top))
            If hit.InRow AndAlso hit.RowHandle >= 0 AndAlso Not View.IsRowSelected(hit.RowHandle) Then View.FocusRow(hit.RowHandle, False)
        End Sub

        Private Sub OnCellsMouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Right OrElse View Is Nothing Then Return
            View.ShowMenu(CalcHitInfo(New Point(e.X + cells.Left, e.Y + cells.Top)))
        End Sub

        Private Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If View Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim r = cells.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim args = New MouseEventArgs(e.Button, e.Clicks, r.X + e.X + cells.Left, r.Y + e.Y + cells.Top, e.Delta)
            View.RaiseRowClick(New RowClickEventArgs(args, HandleAt(e.RowIndex)))
        End Sub

        Private Sub OnCellsDoubleClick(sender As Object, e As EventArgs)
            If View Is Nothing Then Return
            Dim me2 = TryCast(e, MouseEventArgs)
            View.RaiseDoubleClick(If(me2 Is Nothing, e, ToClient(me2)))
        End Sub

#End Region

        ''' <summary>The totals of the columns under their columns; CustomDrawFooterCell is raised for each.</summary>
        Private NotInheritable Class FooterPanel
            Inherits Panel

            Friend Owner As GridControl

            Public Sub New()
                Dock = DockStyle.Bottom
                Height = 22
                Visible = False
                DoubleBuffered = True
                BackColor = SystemColors.Control
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim v = Owner.View
                If v Is Nothing Then Return
                For Each dc As DataGridViewColumn In Owner.cells.Columns
                    Dim col = TryCast(dc.Tag, GridColumn)
                    If col Is Nothing OrElse col.Summary.Count = 0 Then Continue For
                    Dim r = Owner.cells.GetColumnDisplayRectangle(dc.Index, False)
                    If r.Width = 0 Then Continue For
                    Dim texts As New List(Of String)
                    For Each item In col.Summary
                        Dim args As New FooterCellCustomDrawEventArgs(col, New Drawing.FooterCellInfoArgs(col, item))
                        v.RaiseCustomDrawFooterCell(args)
                        If Not args.Handled Then texts.Add(args.Info.DisplayText)
                    Next
                    Dim rect = New Rectangle(r.X + Owner.cells.Left, 2, r.Width - 4, Height - 4)
                    TextRenderer.DrawText(e.Graphics, String.Join(" ", texts), Font, rect, ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Next
            End Sub
        End Class

        ''' <summary>The inner grid, double-buffered; the current cell it picks by itself while it binds is not a focus change.</summary>
        Private NotInheritable Class GridCells
            Inherits DataGridView

            Friend Quiet As Integer

            Public Sub New()
                DoubleBuffered = True
            End Sub

            Protected Overrides Sub OnHandleCreated(e As EventArgs)
                Quiet += 1
                Try
                    MyBase.OnHandleCreated(e)
                Finally
                    Quiet -= 1
                End Try
            End Sub

            Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
                Quiet += 1
                Try
                    MyBase.OnBindingContextChanged(e)
                Finally
                    Quiet -= 1
                End Try
            End Sub

            ''' <summary>Mono's grid hides the tooltip of an error mark only as the mouse moves over a marked cell: it goes as the mouse moves elsewhere or leaves the grid, the mark changes, or the cell's editor opens over it.</summary>
            Private Shared ReadOnly hideErrorTip As Reflection.MethodInfo = GetType(DataGridView).GetMethod("MouseLeftErrorIcon", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

            Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
                Dim hit = HitTest(e.X, e.Y)
                If hit.Type <> DataGridViewHitTestType.Cell OrElse Me(hit.ColumnIndex, hit.RowIndex).ErrorText = "" Then hideErrorTip?.Invoke(Me, {Nothing})
                MyBase.OnMouseMove(e)
                ' the mouse resting where a cell's editor opens is on the editor: the move that Mono's X11 still sends the grid there brings back no tooltip
                If IsCurrentCellInEditMode AndAlso EditingControl.Bounds.Contains(e.Location) Then hideErrorTip?.Invoke(Me, {Nothing})
            End Sub

            ''' <summary>A right click on a selected row moves the focus to its cell and keeps the rows picked, so that the menu acts on them all (Mono's grid selects the clicked row alone on any button); a left click on a row's indicator makes its cell in the current column current, as a click on the cell does (Mono's grid only selects the row).</summary>
            Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
                Dim g = DirectCast(Parent, GridControl)
                Dim hit = HitTest(e.X, e.Y)
                Dim picked = If(e.Button = MouseButtons.Right AndAlso g.View IsNot Nothing AndAlso g.View.IsRowSelected(g.HandleAt(hit.RowIndex)), g.View.GetSelectedRows(), Nothing)
                MyBase.OnMouseDown(e)
                If e.Button = MouseButtons.Left AndAlso hit.Type = DataGridViewHitTestType.RowHeader AndAlso hit.RowIndex >= 0 AndAlso If(CurrentCell?.RowIndex, -1) <> hit.RowIndex Then
                    ' Mono's grid selects the row of a cell made current alone: a click with Ctrl or Shift keeps the rows it picked
                    If g.View IsNot Nothing AndAlso (ModifierKeys And (Keys.Control Or Keys.Shift)) <> Keys.None Then picked = g.View.GetSelectedRows()
                    CurrentCell = Me(If(CurrentCell?.ColumnIndex, Columns.GetFirstColumn(DataGridViewElementStates.Visible).Index), hit.RowIndex)
                End If
                If picked Is Nothing Then Return
                g.View.SetSelectionFromGrid(picked)
                g.OnSelectionChanged()
            End Sub

            ''' <summary>The focus leaving the grid for a control outside it posts the focused row, as focusing another row does; a row that is not valid keeps the focus (given back where its box took it, or made again the active control of its form where a window's activation gave it back, as Mono's activation left the form's containers without it), and the click that would have taken it goes no further (validated here, not on the grid control, whose focus Mono would pass on to this grid and so let the click through). The focus that a window's activation moves is no try to leave: such a row keeps it with no box.</summary>
            Protected Overrides Sub OnValidating(e As CancelEventArgs)
                MyBase.OnValidating(e)
                Dim v = DirectCast(Parent, GridControl).View
                If v Is Nothing OrElse v.CommitRow(XtraForm.Activating = 0) Then Return
                e.Cancel = True
                BeginInvoke(New MethodInvoker(Sub() If Not ContainsFocus Then Focus() Else [Select]()))
            End Sub

            Protected Overrides Sub OnMouseLeave(e As EventArgs)
                hideErrorTip?.Invoke(Me, {Nothing})
                MyBase.OnMouseLeave(e)
            End Sub

            Protected Overrides Sub OnCellErrorTextChanged(e As DataGridViewCellEventArgs)
                hideErrorTip?.Invoke(Me, {Nothing})
                MyBase.OnCellErrorTextChanged(e)
            End Sub

            ''' <summary>Escape restores the value of the cell being edited and takes the mark of a refused value away (the program's own marks stay); with no editor open and no such mark it drops the focused row's changes (GridView.CancelRow); the grid keeps the focus and shows the cell's display text, so the next key edits the cell again (Mono's grid leaves the focus on its hidden editor and raises no CellEndEdit).</summary>
            Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
                Dim g = DirectCast(Parent, GridControl)
                If keyData <> Keys.Escape Then Return MyBase.ProcessDialogKey(keyData)
                Dim refused = g.View IsNot Nothing AndAlso CurrentCell IsNot Nothing AndAlso g.refusedError IsNot Nothing AndAlso g.View.GetColumnError(g.HandleAt(CurrentCell.RowIndex), g.ColumnAt(CurrentCell.ColumnIndex)) = g.refusedError
                If refused Then g.View.SetColumnError(g.ColumnAt(CurrentCell.ColumnIndex), "")
                ' Return closed the edit of a refused value (its old value shown): Escape on that cell takes its mark away as well
                If Not IsCurrentCellInEditMode Then Return refused OrElse (g.cellEditor Is Nothing AndAlso g.View IsNot Nothing AndAlso g.View.CancelRow()) OrElse MyBase.ProcessDialogKey(keyData)
                Dim done = MyBase.ProcessDialogKey(keyData)
                OnCellEndEdit(New DataGridViewCellEventArgs(CurrentCell.ColumnIndex, CurrentCell.RowIndex))
                Focus()
                Return done
            End Function

            ''' <summary>Leaving the grid while a cell is edited ends the edit, and the control clicked takes the focus (Mono's grid disposes its focused editing box as it leaves, which drops the focus from the form).</summary>
            Protected Overrides Sub OnLeave(e As EventArgs)
                Dim dropped = EditingControl IsNot Nothing AndAlso EditingControl.ContainsFocus
                MyBase.OnLeave(e)
                If dropped Then BeginInvoke(New MethodInvoker(Sub() FindForm()?.ActiveControl?.Focus()))
            End Sub

            ''' <summary>Down, or Tab past the last column, on the new item row (no cell to go to): the row typed into it is committed and an empty one follows.</summary>
            Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
                If MyBase.ProcessDataGridViewKey(e) Then Return True
                Dim v = DirectCast(Parent, GridControl).View
                Return (e.KeyData = Keys.Down OrElse e.KeyData = Keys.Tab) AndAlso v IsNot Nothing AndAlso v.FocusedRowHandle = NewItemRowHandle AndAlso EndEdit() AndAlso v.CommitNewItemRow(e.KeyData = Keys.Tab)
            End Function
        End Class

    End Class

End Namespace
