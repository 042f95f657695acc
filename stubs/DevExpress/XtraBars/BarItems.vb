' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' Bar items are components; every place that shows one (a ribbon page, the status bar, a sub-menu, a popup
' menu) gets its own ToolStripItem from CreateView, and the item keeps those views in step with its state.

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Right
    End Enum

    Public Enum BarItemPaintStyle
        CaptionInMenu
        CaptionGlyph
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        PaintStyle = 1
    End Enum

    ''' <summary>One place where an item is shown: the item and whether a separator goes before it.</summary>
    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public MustInherit Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _glyph As Image
        Private _largeGlyph As Image
        Private _superTip As DevExpress.Utils.SuperToolTip

        ''' <summary>The views shown for this item, each with the ribbon group that holds it (Nothing elsewhere).</summary>
        Friend ReadOnly Views As New Dictionary(Of ToolStripItem, DevExpress.XtraBars.Ribbon.RibbonPageGroup)

        Public Property Name As String = ""
        Public Property Id As Integer
        ''' <summary>Kept for the designer: the status bar lays its items out left to right.</summary>
        Public Property Alignment As BarItemLinkAlignment

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value
                UpdateViews()
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return _largeGlyph
            End Get
            Set(value As Image)
                _largeGlyph = value
                UpdateViews()
            End Set
        End Property

        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                UpdateViews()
            End Set
        End Property

        Protected Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub

        ''' <summary>A new view of this item for a tool strip (inMenu False) or a drop-down menu (inMenu True).</summary>
        Friend Function CreateView(inMenu As Boolean, group As DevExpress.XtraBars.Ribbon.RibbonPageGroup) As ToolStripItem
            For Each old In Views.Keys.Where(Function(v) v.IsDisposed).ToList()
                Views.Remove(old)
            Next
            Dim view = MakeView(inMenu)
            view.Tag = Me
            AddHandler view.Click, Sub(s, e) If ClicksOnView() Then OnItemClick()
            Views(view) = group
            UpdateView(view)
            Return view
        End Function

        Protected MustOverride Function MakeView(inMenu As Boolean) As ToolStripItem

        Protected Overridable Function ClicksOnView() As Boolean
            Return True
        End Function

        Protected Sub UpdateViews()
            For Each view In Views.Keys.ToList()
                If view.IsDisposed Then Views.Remove(view) Else UpdateView(view)
            Next
        End Sub

        Protected Overridable Sub UpdateView(view As ToolStripItem)
            Dim group = Views(view)
            view.Text = _caption
            view.Enabled = _enabled AndAlso (group Is Nothing OrElse group.Enabled)
            view.Available = _visibility <> BarItemVisibility.Never
            view.ToolTipText = If(_superTip Is Nothing, Nothing, _superTip.ToString())
            If TypeOf view Is ToolStripControlHost Then Return
            view.Image = If(TypeOf view Is ToolStripMenuItem OrElse _largeGlyph Is Nothing, _glyph, _largeGlyph)
        End Sub

        Friend Sub GroupEnabledChanged()
            UpdateViews()
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles

        Protected Overrides Function MakeView(inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Return New ToolStripButton() With {.TextImageRelation = TextImageRelation.ImageAboveText, .ImageScaling = ToolStripItemImageScaling.None}
        End Function
    End Class

    ''' <summary>A drop-down of the items in LinksPersistInfo.</summary>
    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Protected Overrides Function MakeView(inMenu As Boolean) As ToolStripItem
            Dim view As ToolStripDropDownItem
            If inMenu Then
                view = New ToolStripMenuItem()
            Else
                view = New ToolStripDropDownButton() With {.TextImageRelation = TextImageRelation.ImageAboveText, .ImageScaling = ToolStripItemImageScaling.None}
            End If
            ' The entries are made when the drop-down opens, so links added later are shown too.
            AddHandler view.DropDownOpening, Sub(s, e) LinksPersistInfo.FillMenu(view.DropDownItems)
            view.DropDownItems.Add(New ToolStripSeparator())
            Return view
        End Function

        Protected Overrides Function ClicksOnView() As Boolean
            Return False
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment

        Protected Overrides Function MakeView(inMenu As Boolean) As ToolStripItem
            Return New ToolStripLabel()
        End Function
    End Class

    ''' <summary>An editor made from the repository item in Edit, with the caption in front of it.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private syncing As Boolean

        ''' <summary>The editor's width; 0 gives one just wide enough for a check box.</summary>
        Public Property Width As Integer

        Public Event EditValueChanged As EventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value
                For Each view In Views.Keys.ToList()
                    If Not view.IsDisposed Then CType(CType(view, ToolStripControlHost).Control, EditHost).MakeEditor()
                Next
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                _editValue = value
                syncing = True
                Try
                    For Each view In Views.Keys.ToList()
                        If view.IsDisposed Then Continue For
                        Dim host = CType(CType(view, ToolStripControlHost).Control, EditHost)
                        If host.Editor IsNot Nothing Then
                            host.Editor.EditValue = value
                            ' Imports set the value in a loop: the bar shows each step at once.
                            host.Editor.Refresh()
                        End If
                    Next
                Finally
                    syncing = False
                End Try
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub EditorValueChanged(sender As Object, e As EventArgs)
            If syncing Then Return
            Dim editor = CType(sender, DevExpress.XtraEditors.BaseEdit)
            EditValue = editor.EditValue
        End Sub

        Protected Overrides Function MakeView(inMenu As Boolean) As ToolStripItem
            Dim host As New EditHost(Me)
            host.View = New ToolStripControlHost(host) With {.AutoSize = False}
            ' Mono's host disposes its control from the finalizer too, which lays out a tool strip whose
            ' images are already gone when the program ends; the strip disposes it in time instead.
            GC.SuppressFinalize(host.View)
            Return host.View
        End Function

        Protected Overrides Function ClicksOnView() As Boolean
            Return False
        End Function

        Protected Overrides Sub UpdateView(view As ToolStripItem)
            MyBase.UpdateView(view)
            Dim host = CType(CType(view, ToolStripControlHost).Control, EditHost)
            host.Caption.Text = Caption
            ' Mono's strip leaves a hosted control shown when its item is no longer available.
            host.Visible = view.Available
            view.Size = host.GetPreferredSize(Size.Empty)
        End Sub

        ''' <summary>The control a tool strip hosts for this item: the caption and a live editor.</summary>
        Private Class EditHost
            Inherits Panel

            Private ReadOnly item As BarEditItem
            Public ReadOnly Caption As New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
            Public Editor As DevExpress.XtraEditors.BaseEdit
            Public View As ToolStripControlHost

            Public Sub New(item As BarEditItem)
                Me.item = item
                Height = 22
                Controls.Add(Caption)
                MakeEditor()
            End Sub

            ''' <summary>The caption at its own width, then the editor at the item's Width.</summary>
            Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
                If Disposing OrElse IsDisposed Then Return Size
                Return New Size(Caption.PreferredWidth + 4 + If(Editor Is Nothing, 0, EditorWidth), 22)
            End Function

            ''' <summary>The tool strip gives the host its font, so the caption's width is known only then.</summary>
            Protected Overrides Sub OnFontChanged(e As EventArgs)
                MyBase.OnFontChanged(e)
                If View IsNot Nothing Then View.Size = GetPreferredSize(Size.Empty)
            End Sub

            Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
                MyBase.OnLayout(levent)
                Caption.Location = New Point(0, (Height - Caption.Height) \ 2)
                If Editor IsNot Nothing Then Editor.Bounds = New Rectangle(Caption.PreferredWidth + 4, 0, EditorWidth, Height)
            End Sub

            Private ReadOnly Property EditorWidth As Integer
                Get
                    Return If(item.Width > 0, item.Width, 16)
                End Get
            End Property

            Public Sub MakeEditor()
                If Editor IsNot Nothing Then
                    RemoveHandler Editor.EditValueChanged, AddressOf item.EditorValueChanged
                    Controls.Remove(Editor)
                    Editor.Dispose()
                    Editor = Nothing
                End If
                If item._edit Is Nothing Then Return
                Editor = item._edit.CreateEditor()
                If Editor Is Nothing Then Return
                item.syncing = True
                Try
                    Editor.EditValue = item._editValue
                Finally
                    item.syncing = False
                End Try
                AddHandler Editor.EditValueChanged, AddressOf item.EditorValueChanged
                Controls.Add(Editor)
                Editor.BringToFront()
            End Sub
        End Class
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub

        Public Sub New(userDefines As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, visible As Boolean, mostRecentlyUsed As Boolean, width As Integer, shortcut As Object, paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)

        Public Sub AddRange(links As LinkPersistInfo())
            For Each link In links
                Add(link)
            Next
        End Sub

        ''' <summary>Replaces the entries of a menu with fresh views of these links.</summary>
        Friend Sub FillMenu(entries As ToolStripItemCollection)
            For Each old In entries.Cast(Of ToolStripItem)().ToList()
                old.Dispose()
            Next
            entries.Clear()
            For Each info In Me
                If info.BeginGroup AndAlso entries.Count > 0 Then entries.Add(New ToolStripSeparator())
                entries.Add(info.Item.CreateView(True, Nothing))
            Next
        End Sub
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Public Sub AddRange(items As BarItem())
            For Each barItem In items
                Add(barItem)
            Next
        End Sub
    End Class

    ''' <summary>The links of a ribbon group or a status bar; the owner is told of each new link.</summary>
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Private ReadOnly changed As Action(Of BarItemLink)

        Friend Sub New(changed As Action(Of BarItemLink))
            Me.changed = changed
        End Sub

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            Add(link)
            changed(link)
            Return link
        End Function
    End Class

End Namespace
