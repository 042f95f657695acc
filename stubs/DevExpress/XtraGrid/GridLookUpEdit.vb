' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>A lookup whose drop-down list is a grid: View (its columns and filters) over DataSource; EditValue is the ValueMember key.</summary>
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        Public Property View As New GridView

        Public Sub New()
            NullText = "[EditValue is null]"
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New GridLookUpEdit(Me)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Shows the DisplayMember text of its key; the button (or F4, Alt+Down) drops down a grid of Properties.View
    ''' over Properties.DataSource, and a click or Enter on a row picks its key (EditValueChanging first; Cancel keeps the old key).
    ''' Typed text is taken as LookUpEdit takes it, with Tab or Enter.
    ''' </summary>
    Public Class GridLookUpEdit
        Inherits BaseEdit

        Private ReadOnly box As New TextBox With {.BackColor = SystemColors.Window}
        Private ReadOnly dropButton As New Button With {.Dock = DockStyle.Right, .Width = 18, .TabStop = False}
        Private popup As GridPopup
        Private popupGrid As GridControl

        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            Me.New(New RepositoryItemGridLookUpEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemGridLookUpEdit)
            MyBase.New(properties)
            HostInner(box)
            Controls.Add(dropButton)
            AddHandler dropButton.Click, Sub() ShowPopup()
            AddHandler dropButton.Paint, Sub(s, e) ControlPaint.DrawComboButton(e.Graphics, dropButton.ClientRectangle, If(dropButton.Enabled, ButtonState.Normal, ButtonState.Inactive))
            ' Mono's form would take Alt+Down to move to the next control.
            AddHandler box.PreviewKeyDown, Sub(s, e) e.IsInputKey = e.IsInputKey OrElse e.KeyData = (Keys.Alt Or Keys.Down)
            AddHandler box.KeyDown, Sub(s, e)
                                        If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then ShowPopup()
                                        If e.KeyCode = Keys.Enter Then TakeTyped()
                                    End Sub
            AddHandler box.Leave, Sub() TakeTyped()
            ' Letters typed over the shown text begin a new search.
            AddHandler box.KeyPress, Sub(s, e)
                                         If Not box.ReadOnly AndAlso Not Char.IsControl(e.KeyChar) AndAlso box.Text = Properties.GetDisplayText(EditValue) Then box.Text = ""
                                     End Sub
            AddHandler properties.ListChanged, Sub()
                                                   If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf UpdateDisplay)) Else UpdateDisplay()
                                               End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property

        Protected Overrides Sub UpdateDisplay()
            box.Text = Properties.GetDisplayText(EditValue)
        End Sub

        Protected Overrides Sub ApplyProperties()
            dropButton.Enabled = Not Properties.ReadOnly
            box.ReadOnly = Properties.ReadOnly
            Properties.Appearance.ApplyTo(box)
            MyBase.ApplyProperties()
        End Sub

        ''' <summary>Drops down the grid of the lookup rows with the row of the current key focused.</summary>
        Public Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled OrElse popup IsNot Nothing Then Return
            Dim view = Properties.View
            popupGrid = New GridControl With {.PickOnly = True, .Size = New Size(Math.Max(Width, 300), 250)}
            popupGrid.BindingContext = New BindingContext()
            popupGrid.DataSource = Properties.DataSource
            popupGrid.MainView = view
            AddHandler view.RowClick, AddressOf PopupRowClick
            AddHandler popupGrid.KeyDown, AddressOf PopupKeyDown
            popup = New GridPopup With {.Padding = Padding.Empty, .AutoClose = True}
            popup.Items.Add(New ToolStripControlHost(popupGrid) With {.Padding = Padding.Empty, .AutoSize = False, .Size = popupGrid.Size})
            AddHandler popup.Closed, AddressOf PopupClosed
            Dim h = view.LocateByValue(Properties.ValueMember, EditValue)
            If h <> GridControl.InvalidRowHandle Then view.FocusedRowHandle = h
            popup.Show(Me, New Point(0, Height))
            popupGrid.Focus()
        End Sub

        Private Sub PopupRowClick(sender As Object, e As RowClickEventArgs)
            If e.Button = MouseButtons.Left AndAlso Properties.View.IsDataRow(e.RowHandle) Then Pick(e.RowHandle)
        End Sub

        Private Sub PopupKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso Properties.View.IsDataRow(Properties.View.FocusedRowHandle) Then
                e.Handled = True
                Pick(Properties.View.FocusedRowHandle)
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                popup.CloseAsEscape()
            End If
        End Sub

        ''' <summary>Takes the key of a row of the drop-down grid, as the user's pick.</summary>
        Private Sub Pick(rowHandle As Integer)
            Dim value = Properties.View.GetRowCellValue(rowHandle, Properties.ValueMember)
            popup.CloseAsEscape()
            Take(value)
            box.Focus()
        End Sub

        ''' <summary>The typed text takes the row of the drop-down's list (its filters and sort) that LookUpEdit's typing would; text that no row's text begins with shows the old key again.</summary>
        Private Sub TakeTyped()
            If box.Text <> Properties.GetDisplayText(EditValue) Then
                Dim view = Properties.View
                Dim g = If(popupGrid, New GridControl With {.BindingContext = New BindingContext(), .DataSource = Properties.DataSource, .MainView = view})
                Dim keys = Enumerable.Range(0, view.RowCount).Select(Function(h) view.GetRowCellValue(h, Properties.ValueMember)).ToList()
                If g IsNot popupGrid Then g.Dispose() : view.GridControl = Nothing
                Dim index = RepositoryItemListSource.IndexOfText(keys.Select(AddressOf Properties.GetDisplayText).ToList(), box.Text)
                If index >= 0 Then Take(keys(index))
            End If
            UpdateDisplay()
        End Sub

        Private Sub Take(value As Object)
            Dim e As New ChangingEventArgs(EditValue, value)
            RaiseEvent EditValueChanging(Me, e)
            If Not e.Cancel Then EditValue = e.NewValue
        End Sub

        Private Sub PopupClosed(sender As Object, e As ToolStripDropDownClosedEventArgs)
            Dim view = Properties.View
            RemoveHandler view.RowClick, AddressOf PopupRowClick
            Dim p = popup, g = popupGrid
            popup = Nothing
            popupGrid = Nothing
            g.MainView = Nothing
            view.GridControl = Nothing
            view.ReleaseData()
            BeginInvoke(New MethodInvoker(Sub() p.Dispose()))
            If e.CloseReason = ToolStripDropDownCloseReason.Keyboard Then box.Focus()
        End Sub

        ''' <summary>
        ''' The drop-down. Mono gives the keyboard back only when a drop-down is closed as by Esc: after Close
        ''' its message loop still sends the keys and clicks to the hidden (and then disposed) drop-down.
        ''' </summary>
        Private Class GridPopup
            Inherits ToolStripDropDown

            Public Sub CloseAsEscape()
                If Not ProcessDialogKey(Keys.Escape) Then Close()
            End Sub

            ''' <summary>The arrows move in the grid (Mono's drop-down would take them to move between its items, or close).</summary>
            Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
                Return (keyData < Keys.Left OrElse keyData > Keys.Down) AndAlso MyBase.ProcessDialogKey(keyData)
            End Function
        End Class
    End Class

End Namespace
