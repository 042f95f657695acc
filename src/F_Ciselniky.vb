' Shows one child form at a time inside the right panel of the split container. Each
' navigation-bar link first calls close_form to clear that panel. Only when it returns 1 does the
' link create its form and embed it there, borderless and filling the panel.
Imports DevExpress.XtraNavBar

Public Class F_Ciselniky

    Private Sub NavBarItem1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        If close_form() = 1 Then
            Dim frm = New F_Cis_Ini()
            ' TopLevel must be False before Parent is set, because WinForms will not place a
            ' top-level form inside another control.
            frm.TopLevel = False
            frm.Parent = SplitContainerControl1.Panel2
            frm.FormBorderStyle = FormBorderStyle.None
            frm.Show()
            frm.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' Closes the form at index 0 of Panel2, then checks that index again. Returns 0 if a form
    ''' still sits there after Close. Otherwise returns 1, including for an empty panel or a control
    ''' that is not a form.
    ''' </summary>
    Private Function close_form() As Integer
        If SplitContainerControl1.Panel2.Controls.Count > 0 Then
            Dim F = TryCast(SplitContainerControl1.Panel2.Controls(0), Form)
            If F IsNot Nothing Then
                F.Close()
            End If
        End If
        If SplitContainerControl1.Panel2.Controls.Count > 0 Then
            Dim F As Form = TryCast(SplitContainerControl1.Panel2.Controls(0), Form)
            If F IsNot Nothing Then
                Return 0
            Else
                Return 1
            End If
        Else
            Return 1
        End If
    End Function


    Private Sub NavBarItem2_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        If close_form() = 1 Then
            Dim frm = New F_PripRetazce()
            frm.TopLevel = False
            frm.Parent = SplitContainerControl1.Panel2
            frm.FormBorderStyle = FormBorderStyle.None
            frm.Show()
            frm.Dock = DockStyle.Fill
        End If
    End Sub

    Private Sub btmTypyFirmy_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btmTypyFirmy.LinkClicked
        If close_form() = 1 Then
            Dim frm = New F_Cis_TypyFirmy()
            frm.TopLevel = False
            frm.Parent = SplitContainerControl1.Panel2
            frm.FormBorderStyle = FormBorderStyle.None
            frm.Show()
            frm.Dock = DockStyle.Fill
        End If
    End Sub

    ''' <summary>
    ''' Uses the same embedding steps as the other links; only the form type differs.
    ''' </summary>
    Private Sub btmModuly_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles btmModuly.LinkClicked
        If close_form() = 1 Then
            Dim frm = New F_Moduly()
            frm.TopLevel = False
            frm.Parent = SplitContainerControl1.Panel2
            frm.FormBorderStyle = FormBorderStyle.None
            frm.Show()
            frm.Dock = DockStyle.Fill
        End If
    End Sub

End Class
