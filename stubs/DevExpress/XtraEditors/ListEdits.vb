' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A combo box over Properties.Items: EditValue is the chosen item (or the typed text).</summary>
    Public Class ComboBoxEdit
        Inherits BaseEdit

        Private ReadOnly combo As New ComboBox With {.FlatStyle = FlatStyle.Popup}
        Private updating As Boolean
        Private typing As Boolean
        Private _selectedIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemComboBox)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemComboBox)
            MyBase.New(properties)
            HostInner(combo)
            Listen(Sub(h) AddHandler properties.Items.Changed, h, Sub(h) RemoveHandler properties.Items.Changed, h, Sub() FillItems())
            AddHandler combo.SelectedIndexChanged, AddressOf ComboSelected
            AddHandler combo.TextUpdate, AddressOf ComboTyped
            ' DisableTextEditor: the user only picks from the list.
            AddHandler combo.KeyPress, Sub(s, e) e.Handled = Properties.TextEditStyle <> TextEditStyles.Standard
            AddHandler combo.MouseWheel, Sub(s, e)
                                             If Not Properties.AllowMouseWheel Then CType(e, HandledMouseEventArgs).Handled = True
                                         End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Private Sub FillItems()
            updating = True
            combo.Items.Clear()
            For Each item In Properties.Items
                combo.Items.Add(If(item, ""))
            Next
            updating = False
            _selectedIndex = Properties.Items.IndexOf(EditValue)
            UpdateDisplay()
        End Sub

        Private Sub ComboSelected(sender As Object, e As EventArgs)
            If updating OrElse combo.SelectedIndex < 0 Then Return
            EditValue = Properties.Items(combo.SelectedIndex)
        End Sub

        Private Sub ComboTyped(sender As Object, e As EventArgs)
            If updating Then Return
            typing = True
            Try
                EditValue = combo.Text
            Finally
                typing = False
            End Try
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            Dim index = Properties.Items.IndexOf(EditValue)
            Dim moved = index <> _selectedIndex
            _selectedIndex = index
            MyBase.OnEditValueChanged()
            If moved Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If typing Then Return
            updating = True
            Dim index = Properties.Items.IndexOf(EditValue)
            ' A value that is not one of the items (a year set as a number) is still shown as text.
            combo.SelectedIndex = If(index < combo.Items.Count, index, -1)
            If combo.SelectedIndex < 0 Then combo.Text = Properties.GetDisplayText(EditValue)
            updating = False
        End Sub

        Protected Overrides Sub ApplyProperties()
            combo.Enabled = Not Properties.ReadOnly
            If Properties.DropDownRows > 0 Then combo.MaxDropDownItems = Properties.DropDownRows
            Properties.Appearance.ApplyTo(combo)
            If combo.Items.Count <> Properties.Items.Count Then FillItems() Else MyBase.ApplyProperties()
        End Sub
    End Class

    ''' <summary>
    ''' A lookup: the list comes from Properties.DataSource, EditValue is the ValueMember key of the chosen row and
    ''' the box shows its DisplayMember text (NullText when empty).
    ''' </summary>
    Public Class LookUpEdit
        Inherits BaseEdit

        Private ReadOnly combo As New ComboBox With {.FlatStyle = FlatStyle.Popup}
        Private updating As Boolean
        Private filled As Boolean
        Private refreshPending As Boolean

        Public Sub New()
            Me.New(New RepositoryItemLookUpEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemLookUpEditBase)
            MyBase.New(properties)
            HostInner(combo)
            Listen(Sub(h) AddHandler properties.ListChanged, h, Sub(h) RemoveHandler properties.ListChanged, h, AddressOf SourceChanged)
            AddHandler combo.DropDown, Sub() FillItems()
            AddHandler combo.SelectedIndexChanged, AddressOf ComboSelected
            AddHandler combo.Leave, AddressOf ComboLeft
        End Sub

        ''' <summary>The rows changed: the list is read again once the current messages are done.</summary>
        Private Sub SourceChanged(sender As Object, e As EventArgs)
            filled = False
            If IsHandleCreated AndAlso Not refreshPending Then
                refreshPending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  refreshPending = False
                                                  UpdateDisplay()
                                              End Sub))
            End If
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Private ReadOnly Property ListProperties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Private Sub FillItems()
            If filled Then Return
            updating = True
            combo.Items.Clear()
            For Each row In ListProperties.GetRows()
                combo.Items.Add(row.Value)
            Next
            filled = True
            updating = False
            ShowValue()
        End Sub

        Private Sub ComboSelected(sender As Object, e As EventArgs)
            If updating OrElse combo.SelectedIndex < 0 Then Return
            EditValue = ListProperties.GetRows()(combo.SelectedIndex).Key
        End Sub

        Private Sub ComboLeft(sender As Object, e As EventArgs)
            Dim index = RepositoryItemListSource.IndexOfText(ListProperties.GetRows().Select(Function(r) r.Value).ToList(), combo.Text)
            If index >= 0 Then EditValue = ListProperties.GetRows()(index).Key
            ShowValue()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            If filled Then ShowValue() Else FillItems()
        End Sub

        Private Sub ShowValue()
            updating = True
            Dim index = ListProperties.IndexOfKey(EditValue)
            combo.SelectedIndex = If(index < combo.Items.Count, index, -1)
            If index < 0 Then combo.Text = ListProperties.GetDisplayText(EditValue)
            updating = False
        End Sub

        Protected Overrides Sub ApplyProperties()
            combo.Enabled = Not ListProperties.ReadOnly
            ListProperties.Appearance.ApplyTo(combo)
            MyBase.ApplyProperties()
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down check list: Properties.Items are made from DataSource rows (ValueMember, DisplayMember) and
    ''' EditValue is the checked values joined by ", ". Checking items, in the list or from code, updates EditValue.
    ''' </summary>
    Public Class CheckedComboBoxEdit
        Inherits BaseEdit

        Private ReadOnly box As New TextBox With {.ReadOnly = True, .BorderStyle = BorderStyle.FixedSingle, .BackColor = SystemColors.Window}
        Private ReadOnly list As New CheckedListBox With {.CheckOnClick = True, .BorderStyle = BorderStyle.None}
        Private ReadOnly popup As New ToolStripDropDown With {.Padding = Padding.Empty}
        Private syncing As Boolean

        Public Sub New()
            Me.New(New RepositoryItemCheckedComboBoxEdit)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemCheckedComboBoxEdit)
            MyBase.New(properties)
            HostInner(box)
            popup.Items.Add(New ToolStripControlHost(list) With {.Padding = Padding.Empty, .Margin = Padding.Empty, .AutoSize = False})
            AddHandler box.MouseDown, Sub() ShowPopup()
            AddHandler box.KeyDown, Sub(s, e)
                                        If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then ShowPopup()
                                    End Sub
            AddHandler list.ItemCheck, Sub(s, e) Properties.Items(e.Index).CheckState = e.NewValue
            Listen(Sub(h) AddHandler properties.Items.Changed, h, Sub(h) RemoveHandler properties.Items.Changed, h, Sub() CheckedItemsChanged())
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property

        Private Sub ShowPopup()
            If Properties.ReadOnly Then Return
            Properties.RefreshItems()
            list.Items.Clear()
            For Each item In Properties.Items
                list.Items.Add(item, item.CheckState)
            Next
            Dim rows = Math.Max(1, Math.Min(list.Items.Count, If(Properties.DropDownRows > 0, Properties.DropDownRows, 7)))
            popup.Items(0).Size = New Size(Math.Max(Width, 120), rows * list.ItemHeight + 6)
            list.Size = popup.Items(0).Size
            popup.Show(Me, New Point(0, Height))
        End Sub

        ''' <summary>An item's check changed: EditValue follows the checked values.</summary>
        Private Sub CheckedItemsChanged()
            If syncing Then Return
            syncing = True
            Try
                Dim values = Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) Convert.ToString(i.Value))
                Dim joined = String.Join(", ", values)
                EditValue = If(joined = "", Nothing, joined)
            Finally
                syncing = False
            End Try
            UpdateDisplay()
        End Sub

        Protected Overrides Sub OnEditValueChanged()
            If Not syncing Then
                syncing = True
                Try
                    Properties.RefreshItems()
                    Dim wanted = Convert.ToString(EditValue).Split(","c).Select(Function(v) v.Trim()).ToList()
                    For Each item In Properties.Items
                        item.CheckState = If(wanted.Contains(Convert.ToString(item.Value)), CheckState.Checked, CheckState.Unchecked)
                    Next
                Finally
                    syncing = False
                End Try
            End If
            MyBase.OnEditValueChanged()
        End Sub

        Protected Overrides Sub UpdateDisplay()
            box.Text = String.Join(", ", Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.ToString()))
        End Sub
    End Class

    ''' <summary>Radio buttons for Properties.Items: EditValue is the Value of the chosen item.</summary>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly panel As New Panel
        Private updating As Boolean
        Private _selectedIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemRadioGroup)
        End Sub

        Protected Friend Sub New(properties As RepositoryItemRadioGroup)
            MyBase.New(properties)
            HostInner(panel)
            Listen(Sub(h) AddHandler properties.Items.Changed, h, Sub(h) RemoveHandler properties.Items.Changed, h, Sub() MakeButtons())
            Listen(Sub(h) AddHandler properties.Appearance.Changed, h, Sub(h) RemoveHandler properties.Appearance.Changed, h, Sub() properties.Appearance.ApplyTo(panel))
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Private Sub MakeButtons()
            panel.Controls.Clear()
            For i = 0 To Properties.Items.Count - 1
                Dim index = i
                Dim button As New RadioButton With {.Text = Properties.Items(i).Description, .AutoSize = False, .Enabled = Properties.Items(i).Enabled}
                AddHandler button.CheckedChanged, Sub()
                                                      If Not updating AndAlso button.Checked Then EditValue = Properties.Items(index).Value
                                                  End Sub
                AddHandler button.KeyDown, Sub(s, e) OnKeyDown(e)
                panel.Controls.Add(button)
            Next
            LayoutButtons()
            _selectedIndex = IndexOfValue(EditValue)
            UpdateDisplay()
        End Sub

        ''' <summary>Items fill the box evenly: as many rows as fit in the height (more, while a line still fits, when the widest caption would be cut), the rest in columns.</summary>
        Private Sub LayoutButtons()
            Dim count = panel.Controls.Count
            If count = 0 Then Return
            Dim rows = Math.Max(1, Math.Min(count, panel.ClientSize.Height \ 22))
            Dim widest = panel.Controls.Cast(Of Control)().Max(Function(c) TextRenderer.MeasureText(c.Text, c.Font).Width + 20)
            While rows < count AndAlso panel.ClientSize.Height \ (rows + 1) >= panel.Font.Height AndAlso panel.ClientSize.Width \ CInt(Math.Ceiling(count / rows)) - 4 < widest
                rows += 1
            End While
            Dim columns = CInt(Math.Ceiling(count / rows))
            Dim w = Math.Max(1, panel.ClientSize.Width \ columns), h = Math.Max(1, panel.ClientSize.Height \ rows)
            For i = 0 To count - 1
                panel.Controls(i).Bounds = New Rectangle((i \ rows) * w + 4, (i Mod rows) * h, w - 4, h)
            Next
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            LayoutButtons()
        End Sub

        Private Function IndexOfValue(value As Object) As Integer
            For i = 0 To Properties.Items.Count - 1
                If SameValue(Properties.Items(i).Value, value) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Item values are Short, Integer or Boolean; a number matches an item of another numeric type.</summary>
        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If Object.Equals(a, b) Then Return True
            If IsEmpty(a) OrElse IsEmpty(b) OrElse TypeOf a Is String OrElse TypeOf b Is String Then Return False
            Try
                Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException
                Return False
            End Try
        End Function

        Protected Overrides Sub OnEditValueChanged()
            Dim index = IndexOfValue(EditValue)
            Dim moved = index <> _selectedIndex
            _selectedIndex = index
            MyBase.OnEditValueChanged()
            If moved Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub UpdateDisplay()
            updating = True
            Dim index = IndexOfValue(EditValue)
            For i = 0 To panel.Controls.Count - 1
                CType(panel.Controls(i), RadioButton).Checked = (i = index)
            Next
            updating = False
        End Sub

        Protected Overrides Sub ApplyProperties()
            panel.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.FixedSingle)
            panel.Enabled = Not Properties.ReadOnly
            Properties.Appearance.ApplyTo(panel)
            If panel.Controls.Count <> Properties.Items.Count Then MakeButtons() Else MyBase.ApplyProperties()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property AllowMouseWheel As Boolean = True
        Public Property PopupSizeable As Boolean
        Public Property DropDownRows As Integer = 7

        Public Overrides Function CreateEditor() As BaseEdit
            Return New ComboBoxEdit(Me)
        End Function
    End Class

    ''' <summary>
    ''' Rows of a list data source read as key (ValueMember) and text (DisplayMember), for lookups and check lists.
    ''' The rows are read again after the source list changes; ListChanged tells the editors.
    ''' </summary>
    Public MustInherit Class RepositoryItemListSource
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _valueMember As String = ""
        Private _displayMember As String = ""
        Private boundList As IBindingList
        Private rows As List(Of KeyValuePair(Of Object, String))
        Private index As Dictionary(Of Object, Integer)

        ''' <summary>Raised when the rows of the data source changed or another source or member was set.</summary>
        Public Event ListChanged As EventHandler

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If boundList IsNot Nothing Then RemoveHandler boundList.ListChanged, AddressOf SourceListChanged
                boundList = Nothing
                If value IsNot Nothing Then
                    boundList = TryCast(ListBindingHelper.GetList(value), IBindingList)
                    If boundList IsNot Nothing Then AddHandler boundList.ListChanged, AddressOf SourceListChanged
                End If
                SourceListChanged(Me, Nothing)
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                SourceListChanged(Me, Nothing)
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                SourceListChanged(Me, Nothing)
            End Set
        End Property

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            rows = Nothing
            index = Nothing
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The rows as key and display text, in the order of the source.</summary>
        Public Function GetRows() As List(Of KeyValuePair(Of Object, String))
            If rows IsNot Nothing Then Return rows
            rows = New List(Of KeyValuePair(Of Object, String))
            index = New Dictionary(Of Object, Integer)
            Dim list = If(_dataSource Is Nothing, Nothing, ListBindingHelper.GetList(_dataSource))
            If TypeOf list Is IEnumerable AndAlso Not TypeOf list Is String Then
                Dim props = ListBindingHelper.GetListItemProperties(_dataSource)
                Dim valueProp = If(_valueMember = "", Nothing, props.Find(_valueMember, True))
                Dim displayProp = If(_displayMember = "", valueProp, props.Find(_displayMember, True))
                For Each item In CType(list, IEnumerable)
                    Dim key = If(valueProp Is Nothing, item, valueProp.GetValue(item))
                    Dim text = If(displayProp Is Nothing, Convert.ToString(item), Convert.ToString(displayProp.GetValue(item)))
                    Dim normal = NormalKey(key)
                    If normal IsNot Nothing AndAlso Not index.ContainsKey(normal) Then index(normal) = rows.Count
                    rows.Add(New KeyValuePair(Of Object, String)(key, text))
                Next
            End If
            Return rows
        End Function

        ''' <summary>The row of these texts (as listed) that typed text takes: the one whose text it is, else the first whose text begins with it, as the lookup's search takes it (letter by letter, any case); -1 for none.</summary>
        Friend Shared Function IndexOfText(texts As List(Of String), text As String) As Integer
            If text = "" Then Return -1
            Dim index = texts.FindIndex(Function(t) String.Equals(t, text, StringComparison.CurrentCultureIgnoreCase))
            If index < 0 Then index = texts.FindIndex(Function(t) t.StartsWith(text, StringComparison.OrdinalIgnoreCase))
            Return index
        End Function

        ''' <summary>The position of the row with this key, or -1.</summary>
        Public Function IndexOfKey(key As Object) As Integer
            GetRows()
            Dim normal = NormalKey(key)
            Dim found As Integer
            If normal IsNot Nothing AndAlso index.TryGetValue(normal, found) Then Return found
            Return -1
        End Function

        ''' <summary>Numbers of any type compare by value, so a Short key finds an Integer column.</summary>
        Private Shared Function NormalKey(key As Object) As Object
            If IsEmpty(key) Then Return Nothing
            Select Case Type.GetTypeCode(key.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                    Return Convert.ToDecimal(key)
            End Select
            Return key
        End Function
    End Class

    ''' <summary>The key/text lookup that LookUpEdit and grid lookups share: GetDisplayText gives the text of a key.</summary>
    Public MustInherit Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemListSource

        ''' <summary>
        ''' This stub stores ShowFooter and PopupSizeable without reading them, so no drop-down here
        ''' has a footer or a size grip. DevExpress's lookup shows a footer and lets the user resize
        ''' its popup.
        ''' </summary>
        Public Property ShowFooter As Boolean = True
        Public Property PopupSizeable As Boolean = True

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim i = IndexOfKey(value)
            If i < 0 Then Return If(IsEmpty(value), NullText, Convert.ToString(value))
            Return GetRows()(i).Value
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase

        ''' <summary>
        ''' This stub never reads Columns or ShowHeader: the drop-down is a plain combo that shows
        ''' one DisplayMember text per row. DevExpress's lookup shows the visible columns, with
        ''' their headers, in its drop-down grid.
        ''' </summary>
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True

        Public Sub New()
            NullText = "[EditValue is null]"
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New LookUpEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemListSource

        Public ReadOnly Property Items As New CheckedListBoxItemCollection
        ''' <summary>
        ''' This stub stores AllowMultiSelect and SelectAllItemVisible without reading them. Its
        ''' popup never shows the Select All item that DevExpress's checked combo shows by default.
        ''' </summary>
        Public Property AllowMultiSelect As Boolean
        Public Property DropDownRows As Integer = 7
        Public Property SelectAllItemVisible As Boolean = True

        Public Sub New()
            AddHandler ListChanged, Sub() RefreshItems()
        End Sub

        ''' <summary>Makes Items from the data source rows, keeping the checks of values that stay.</summary>
        Public Sub RefreshItems()
            If DataSource Is Nothing Then Return
            Dim rows = GetRows()
            If Items.Count = rows.Count AndAlso Enumerable.Range(0, rows.Count).All(Function(i) Object.Equals(Items(i).Value, rows(i).Key) AndAlso Items(i).Description = rows(i).Value) Then Return
            Dim checkedValues = Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.Value).ToList()
            Items.Clear()
            For Each row In rows
                Items.Add(New CheckedListBoxItem(row.Key, row.Value, If(checkedValues.Contains(row.Key), CheckState.Checked, CheckState.Unchecked)))
            Next
        End Sub

        Public Overrides Function CreateEditor() As BaseEdit
            Return New CheckedComboBoxEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property BorderStyle As BorderStyles = BorderStyles.Default

        Public Overrides Function CreateEditor() As BaseEdit
            Return New RadioGroup(Me)
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim item = Items.FirstOrDefault(Function(i) Object.Equals(i.Value, value))
            Return If(item Is Nothing, MyBase.GetDisplayText(value), item.Description)
        End Function
    End Class

End Namespace
