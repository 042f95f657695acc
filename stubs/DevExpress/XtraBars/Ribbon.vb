' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' The ribbon is drawn as a TabControl with one tab a page; each tab holds a ToolStrip with the page's groups,
' each group's caption followed by its items. The status bar is a ToolStrip docked at the bottom.

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonItemStyles
        [Default]
        Large
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2010
    End Enum

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowMdiBar As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private initializing As Integer

        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property Pages As New RibbonPageCollection(Me)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' Stored only; this stub draws every style the same way, unlike DevExpress, where
        ''' Office2010 changes how the ribbon looks.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            ' The height stays at 110 pixels here, whereas the DevExpress ribbon sizes itself from
            ' its pages and style.
            Height = 110
            Controls.Add(tabs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initializing > 0 Then initializing -= 1
            Rebuild()
        End Sub

        ''' <summary>Makes the tabs and tool strips again from the pages, groups and links.</summary>
        Friend Sub Rebuild()
            If initializing > 0 Then Return
            Dim selected = tabs.SelectedIndex
            For Each oldTab In tabs.TabPages.Cast(Of TabPage)().ToList()
                tabs.TabPages.Remove(oldTab)
                oldTab.Dispose()
            Next
            For Each page In Pages
                Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
                For Each group In page.Groups
                    If strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                    If group.Text <> "" Then strip.Items.Add(New ToolStripLabel(group.Text) With {.ForeColor = SystemColors.GrayText})
                    For Each link In group.ItemLinks
                        If link.BeginGroup Then strip.Items.Add(New ToolStripSeparator())
                        strip.Items.Add(link.Item.CreateView(False, group))
                    Next
                Next
                Dim pageTab As New TabPage(page.Text) With {.Name = page.Name, .Tag = page}
                pageTab.Controls.Add(strip)
                tabs.TabPages.Add(pageTab)
            Next
            If selected >= 0 AndAlso selected < tabs.TabCount Then tabs.SelectedIndex = selected
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component

        Friend Ribbon As RibbonControl

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New RibbonPageGroupCollection(Me)
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private _enabled As Boolean = True
        Friend Page As RibbonPage

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection(Sub(link) Page?.Ribbon?.Rebuild())

        ''' <summary>A disabled group disables every item shown in it.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each link In ItemLinks
                    link.Item.GroupEnabledChanged()
                Next
            End Set
        End Property
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)

        Private ReadOnly ribbon As RibbonControl

        Friend Sub New(ribbon As RibbonControl)
            Me.ribbon = ribbon
        End Sub

        Public Sub AddRange(pages As RibbonPage())
            For Each page In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            item.Ribbon = ribbon
            ribbon.Rebuild()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)

        Private ReadOnly page As RibbonPage

        Friend Sub New(page As RibbonPage)
            Me.page = page
        End Sub

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each group In groups
                Add(group)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Page = page
            page.Ribbon?.Rebuild()
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits ToolStrip

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As BarItemLinkCollection

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.Bottom
            GripStyle = ToolStripGripStyle.Hidden
            ItemLinks = New BarItemLinkCollection(Sub(link) Items.Add(link.Item.CreateView(False, Nothing)))
        End Sub
    End Class

End Namespace
