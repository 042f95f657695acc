' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' The program's forms use a bar manager only to own the items of their popup menus, so it holds items and
' dock controls and shows no bars.

Namespace DevExpress.XtraBars

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property DockControls As New System.Collections.ObjectModel.Collection(Of BarDockControl)
        Public ReadOnly Property Items As New BarItems
        Public Property Form As Control
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Where bars would dock; there are no bars, so it stays an empty control.</summary>
    Public Class BarDockControl
        Inherits Control

        Public Sub New()
            TabStop = False
        End Sub
    End Class

    ''' <summary>A context menu of the items in LinksPersistInfo.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private menu As ContextMenuStrip

        Public Property Name As String = ""
        Public Property Manager As BarManager
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        ''' <summary>Shows the menu at a point on the screen.</summary>
        Public Sub ShowPopup(p As Point)
            If menu Is Nothing Then menu = New ContextMenuStrip()
            LinksPersistInfo.FillMenu(menu.Items)
            menu.Show(p)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso menu IsNot Nothing Then menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
