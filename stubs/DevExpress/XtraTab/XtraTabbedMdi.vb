' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
' Every MDI child of MdiParent gets a page: a header button (with a close button after it) on a ToolStrip
' docked at the top or bottom of the parent. The child fills the MDI area; choosing a page activates it.

Imports DevExpress.Utils
Imports DevExpress.XtraTab

Namespace DevExpress.XtraTabbedMdi

    Public Enum FloatPageDragMode
        [Default]
        Preview
    End Enum

    Public Class XtraMdiTabPage
        Friend ReadOnly Header As New ToolStripButton
        ''' <summary>
        ''' Every page gets this close button whatever ClosePageButtonShowMode is set to, unlike
        ''' DevExpress, which shows close buttons only where that setting says.
        ''' </summary>
        Friend ReadOnly CloseButton As New ToolStripButton("×") With {.ToolTipText = "Zavrieť"}

        Public ReadOnly Property MdiChild As Form

        Friend Sub New(child As Form)
            MdiChild = child
            Header.Text = child.Text
            Header.Tag = Me
        End Sub
    End Class

    Public Class XtraMdiTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraMdiTabPage)

        ''' <summary>The page of an MDI child, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(child As Form) As XtraMdiTabPage
            Get
                Return Me.FirstOrDefault(Function(p) p.MdiChild Is child)
            End Get
        End Property
    End Class

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form
        Private _selectedPage As XtraMdiTabPage
        Private _headerLocation As TabHeaderLocation = TabHeaderLocation.Top
        Private client As MdiClient
        Private ReadOnly strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top}

        Public ReadOnly Property Pages As New XtraMdiTabPageCollection
        ''' <summary>
        ''' These settings, unlike HeaderLocation, are only stored: nothing in this stub reads them,
        ''' so floating, pinning, header buttons, orientation, header focus, the document selector
        ''' and form icons on pages never happen, where DevExpress acts on each.
        ''' </summary>
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property FloatOnDoubleClick As DefaultBoolean
        Public Property FloatOnDrag As DefaultBoolean
        Public Property FloatPageDragMode As FloatPageDragMode
        Public Property HeaderButtons As TabButtons
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property HeaderOrientation As TabOrientation
        Public Property PinPageButtonShowMode As PinPageButtonShowMode
        Public Property ShowFloatingDropHint As DefaultBoolean
        Public Property ShowHeaderFocus As DefaultBoolean
        Public Property UseDocumentSelector As DefaultBoolean
        Public Property UseFormIconAsPageImage As DefaultBoolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _headerLocation
            End Get
            Set(value As TabHeaderLocation)
                _headerLocation = value
                strip.Dock = If(value = TabHeaderLocation.Bottom, DockStyle.Bottom, DockStyle.Top)
            End Set
        End Property

        ''' <summary>The form whose MDI children become pages.</summary>
        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                If _mdiParent IsNot Nothing Then
                    RemoveHandler _mdiParent.ControlAdded, AddressOf ParentControlAdded
                    RemoveHandler _mdiParent.MdiChildActivate, AddressOf ChildActivated
                    _mdiParent.Controls.Remove(strip)
                End If
                _mdiParent = value
                If value Is Nothing Then Return
                AddHandler value.ControlAdded, AddressOf ParentControlAdded
                AddHandler value.MdiChildActivate, AddressOf ChildActivated
                value.Controls.Add(strip)
                For Each c In value.Controls.OfType(Of MdiClient)()
                    Attach(c)
                Next
            End Set
        End Property

        ''' <summary>The page of the active child; setting it activates that child.</summary>
        Public Property SelectedPage As XtraMdiTabPage
            Get
                Return _selectedPage
            End Get
            Set(value As XtraMdiTabPage)
                If value Is Nothing OrElse Not Pages.Contains(value) Then Return
                Mark(value)
                value.MdiChild.BringToFront()
                value.MdiChild.Activate()
            End Set
        End Property

        Private Sub ParentControlAdded(sender As Object, e As ControlEventArgs)
            If TypeOf e.Control Is MdiClient Then Attach(CType(e.Control, MdiClient))
        End Sub

        ''' <summary>The MDI area is laid out last, so it takes the room that the ribbon, the headers and the status bar leave.</summary>
        Private Sub Attach(c As MdiClient)
            If client Is c Then Return
            client = c
            AddHandler c.ControlAdded, AddressOf ChildAdded
            AddHandler c.ControlRemoved, AddressOf ChildRemoved
            _mdiParent.Controls.SetChildIndex(c, 0)
        End Sub

        Private Sub ChildAdded(sender As Object, e As ControlEventArgs)
            Dim child = TryCast(e.Control, Form)
            If child Is Nothing OrElse Pages(child) IsNot Nothing Then Return
            Dim page As New XtraMdiTabPage(child)
            Pages.Add(page)
            AddHandler page.Header.Click, Sub(s, a) SelectedPage = page
            AddHandler page.CloseButton.Click, Sub(s, a) page.MdiChild.Close()
            AddHandler child.TextChanged, AddressOf ChildTextChanged
            strip.Items.Add(page.Header)
            strip.Items.Add(page.CloseButton)
            child.FormBorderStyle = FormBorderStyle.None
            child.Dock = DockStyle.Fill
            Mark(page)
        End Sub

        Private Sub ChildRemoved(sender As Object, e As ControlEventArgs)
            Dim child = TryCast(e.Control, Form)
            Dim page = If(child Is Nothing, Nothing, Pages(child))
            If page Is Nothing Then Return
            RemoveHandler child.TextChanged, AddressOf ChildTextChanged
            Pages.Remove(page)
            strip.Items.Remove(page.Header)
            strip.Items.Remove(page.CloseButton)
            page.Header.Dispose()
            page.CloseButton.Dispose()
            If _selectedPage Is page Then
                _selectedPage = Nothing
                If Pages.Count > 0 Then SelectedPage = Pages(Pages.Count - 1)
            End If
        End Sub

        Private Sub ChildTextChanged(sender As Object, e As EventArgs)
            Dim page = Pages(CType(sender, Form))
            If page IsNot Nothing Then page.Header.Text = page.MdiChild.Text
        End Sub

        Private Sub ChildActivated(sender As Object, e As EventArgs)
            Dim active = _mdiParent.ActiveMdiChild
            Dim page = If(active Is Nothing, Nothing, Pages(active))
            If page IsNot Nothing Then Mark(page)
        End Sub

        Private Sub Mark(page As XtraMdiTabPage)
            _selectedPage = page
            For Each p In Pages
                p.Header.Checked = p Is page
            Next
        End Sub

        ''' <summary>
        ''' Both init calls are empty, so settings made between them apply at once instead of
        ''' waiting for EndInit as in DevExpress.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
