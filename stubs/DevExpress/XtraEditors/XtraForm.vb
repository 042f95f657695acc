' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Private _autoScaleMode As AutoScaleMode = AutoScaleMode.Inherit

        ''' <summary>
        ''' Kept but not applied: the designers were laid out with a font that scales by 1, while Mono measures its
        ''' substitute font otherwise and would shrink the forms, so the forms keep the designer's sizes.
        ''' </summary>
        Public Shadows Property AutoScaleMode As AutoScaleMode
            Get
                Return _autoScaleMode
            End Get
            Set(value As AutoScaleMode)
                _autoScaleMode = value
            End Set
        End Property

        Private designedClientSize As Size = Size.Empty

        Protected Overrides Sub SetClientSizeCore(x As Integer, y As Integer)
            If Not IsHandleCreated Then designedClientSize = New Size(x, y)
            MyBase.SetClientSizeCore(x, y)
        End Sub

        ''' <summary>Mono sizes a window before it knows its frame; the designer's client size is set again once it does.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            If Not designedClientSize.IsEmpty AndAlso WindowState = FormWindowState.Normal AndAlso ClientSize <> designedClientSize Then
                MyBase.SetClientSizeCore(designedClientSize.Width, designedClientSize.Height)
            End If
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Above 0 while a window takes its activation or focus (a window manager gives it back as a box over it closes), which Mono passes on to the control that had the focus.</summary>
        Friend Shared Activating As Integer

        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_ACTIVATE = &H6, WM_SETFOCUS = &H7
            Dim activation = m.Msg = WM_ACTIVATE OrElse m.Msg = WM_SETFOCUS
            If activation Then Activating += 1
            Try
                MyBase.WndProc(m)
            Finally
                If activation Then Activating -= 1
            End Try
        End Sub
    End Class

End Namespace
