' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' The navigation bar shows each group as a caption with one flat button a link under it; a button raises the
' item's LinkClicked.

Namespace DevExpress.XtraNavBar

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' The link is dropped and these args have no Link property, unlike DevExpress, whose
        ''' NavBarLinkEventArgs hands the clicked link to the handler through Link.
        ''' </summary>
        Public Sub New(link As NavBarItemLink)
        End Sub
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""

        Public Event LinkClicked As NavBarLinkEventHandler

        Friend Sub OnLinkClicked(link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public ReadOnly Property Item As NavBarItem

        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits Component

        Friend NavBar As NavBarControl

        Public Property Name As String = ""
        Public Property Caption As String = ""
        ''' <summary>
        ''' Only stored: Rebuild lists every group's links whether or not Expanded is set, unlike
        ''' DevExpress, which hides the links of a collapsed group.
        ''' </summary>
        Public Property Expanded As Boolean
        Public ReadOnly Property ItemLinks As New NavLinkCollection(Sub() NavBar?.Rebuild())
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private initializing As Integer

        Public ReadOnly Property Groups As New NavBarGroupCollection(Me)
        Public ReadOnly Property Items As New NavItemCollection
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane
        Public Property ActiveGroup As NavBarGroup

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If initializing > 0 Then initializing -= 1
            Rebuild()
        End Sub

        Friend Sub Rebuild()
            If initializing > 0 Then Return
            For Each c In Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            ' Docked controls are laid out from the last one added, so they are added bottom first.
            Dim rows As New List(Of Control)
            For Each group In Groups
                rows.Add(New Label With {.Text = group.Caption, .Font = New Font(Font, FontStyle.Bold), .Height = 24, .TextAlign = ContentAlignment.MiddleLeft})
                For Each link In group.ItemLinks
                    Dim button As New Button With {.Text = link.Item.Caption, .Name = link.Item.Name, .Tag = link, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Height = 26}
                    button.FlatAppearance.BorderSize = 0
                    Dim target = link
                    AddHandler button.Click, Sub(s, e) target.Item.OnLinkClicked(target)
                    rows.Add(button)
                Next
            Next
            rows.Reverse()
            For Each row In rows
                row.Dock = DockStyle.Top
                Controls.Add(row)
            Next
        End Sub
    End Class

    Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)

        Private ReadOnly navBar As NavBarControl

        Friend Sub New(navBar As NavBarControl)
            Me.navBar = navBar
        End Sub

        Public Sub AddRange(groups As NavBarGroup())
            For Each group In groups
                Add(group)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            MyBase.InsertItem(index, item)
            item.NavBar = navBar
            navBar.Rebuild()
        End Sub
    End Class

    Public Class NavItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)

        Public Sub AddRange(items As NavBarItem())
            For Each navItem In items
                Add(navItem)
            Next
        End Sub
    End Class

    Public Class NavLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)

        Private ReadOnly changed As Action

        Friend Sub New(changed As Action)
            Me.changed = changed
        End Sub

        Public Sub AddRange(links As NavBarItemLink())
            For Each link In links
                Add(link)
            Next
            changed()
        End Sub
    End Class

End Namespace
