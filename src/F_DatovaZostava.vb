' A host form that shows one child form at a time in the right-hand panel of a split container,
' chosen by the navigation bar link the user clicks. Every handler first calls close_form, and
' only when it returns 1 does it build the new child, turn it into an embedded borderless control
' docked to fill the panel, and show it. The panel's first control is the shared state: close_form
' removes the form there, and the handler puts the new one in its place.
Imports DevExpress.XtraNavBar

Public Class F_DatovaZostava
    Private Sub NavBarItem1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_PocetnostVyroby
            ' TopLevel must be False before Parent is set, because a top-level form cannot be
            ' added to another control.
            Detailer.TopLevel = False

            'Parametre pre Form XX
            Detailer.typ = 2
            ' All five F_DatovaZostava_PocetnostVyroby links pass typ 2 and differ only in
            ' CoZobrazit: this link passes 1, and the links that follow pass 2 to 5.
            Detailer.CoZobrazit = 1

            ' Making the child a control of Panel2 is what puts it at Controls(0), where the next
            ' call to close_form looks for it.
            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub


    ''' <summary>
    ''' Returns 1 when the panel is free for a new child and 0 when a hosted form is still there
    ''' after the close attempt. An empty panel returns 1.
    ''' </summary>
    Private Function close_form() As Integer
        ' Only Controls(0) is checked, so a form anywhere else in the panel is neither closed nor
        ' counted.
        If SplitContainerControl1.Panel2.Controls.Count > 0 Then
            Dim existingForm As Form = TryCast(SplitContainerControl1.Panel2.Controls(0), Form)

            If (existingForm IsNot Nothing) Then
                ' Closing a shown, non-modal form disposes it, which also removes it from the
                ' panel's Controls.
                existingForm.Close()
            End If
        End If

        ' The check is repeated because a FormClosing handler can cancel the close and leave the
        ' old form in place.
        If SplitContainerControl1.Panel2.Controls.Count > 0 Then
            Dim existingForm As Form = TryCast(SplitContainerControl1.Panel2.Controls(0), Form)

            If (existingForm IsNot Nothing) Then
                ' The old form refused to close, so the caller skips opening a new one and nothing
                ' is stacked over it.
                Return 0
            Else
                Return 1
            End If
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Works like the other handlers, but shows F_DatovaZostava_HistorickeZaznamy and sets no
    ''' parameters on it.
    ''' </summary>
    Private Sub btmTypyFirmy_LinkClicked(sender As Object, e As NavBarLinkEventArgs)
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_HistorickeZaznamy
            Detailer.TopLevel = False

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem3_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_PocetnostVyroby
            Detailer.TopLevel = False

            'Parametre pre Form XX
            Detailer.typ = 2
            Detailer.CoZobrazit = 2

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem4_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_PocetnostVyroby
            Detailer.TopLevel = False

            'Parametre pre Form XX
            Detailer.typ = 2
            Detailer.CoZobrazit = 3

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem5_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_PocetnostVyroby
            Detailer.TopLevel = False

            'Parametre pre Form XX
            Detailer.typ = 2
            Detailer.CoZobrazit = 4

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem6_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        If (close_form() = 1) Then
            Dim Detailer As New F_DatovaZostava_PocetnostVyroby
            Detailer.TopLevel = False

            'Parametre pre Form XX
            Detailer.typ = 2
            Detailer.CoZobrazit = 5

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem2_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If (close_form() = 1) Then
            ' F_PlanUdrzby is embedded the same way, with no parameters set before Show.
            Dim Detailer As New F_PlanUdrzby
            Detailer.TopLevel = False

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub

    Private Sub NavBarItem7_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        If (close_form() = 1) Then
            ' F_DatovaZostava_StavZariadenia is embedded the same way, with no parameters set
            ' before Show.
            Dim Detailer As New F_DatovaZostava_StavZariadenia
            Detailer.TopLevel = False

            Detailer.Parent = SplitContainerControl1.Panel2
            Detailer.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Detailer.Dock = DockStyle.Fill
            Detailer.Show()
        End If
    End Sub
End Class
