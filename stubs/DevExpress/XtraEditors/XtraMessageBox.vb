' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A modal message window built from WinForms controls: its buttons are real Buttons with DialogResult set,
    ''' and Show returns the DialogResult of the button the user chose.
    ''' </summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String) As DialogResult
            Return Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return Show(text, caption, buttons, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return Show(text, caption, buttons, icon, MessageBoxDefaultButton.Button1)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon,
                                    defaultButton As MessageBoxDefaultButton) As DialogResult
            Using box As New MessageForm(text, caption, buttons, icon, defaultButton)
                Dim owner = Form.ActiveForm
                Return If(owner IsNot Nothing AndAlso owner.Visible AndAlso Not owner.InvokeRequired, box.ShowDialog(owner), box.ShowDialog())
            End Using
        End Function

        Private NotInheritable Class MessageForm
            Inherits Form

            Public Sub New(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon,
                           defaultButton As MessageBoxDefaultButton)
                Me.Text = If(caption, "")
                FormBorderStyle = FormBorderStyle.FixedDialog
                MaximizeBox = False
                MinimizeBox = False
                ShowInTaskbar = False
                StartPosition = FormStartPosition.CenterParent
                AutoSize = True
                AutoSizeMode = AutoSizeMode.GrowAndShrink
                Padding = New Padding(12)

                Dim table As New TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .RowCount = 2, .Dock = DockStyle.Fill}
                Dim picture = IconOf(icon)
                If picture IsNot Nothing Then
                    table.Controls.Add(New PictureBox With {.Image = picture.ToBitmap(), .Size = picture.Size, .Margin = New Padding(0, 0, 12, 0)}, 0, 0)
                End If
                table.Controls.Add(New Label With {.Text = If(text, ""), .AutoSize = True, .MaximumSize = New Size(560, 0), .Margin = New Padding(0, 4, 0, 12)}, 1, 0)

                Dim row As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.RightToLeft, .Anchor = AnchorStyles.Right, .WrapContents = False}
                Dim results = ResultsOf(buttons)
                Dim made As New List(Of Button)
                For Each result In results
                    Dim b As New Button With {.Text = CaptionOf(result), .DialogResult = result, .Name = "btn" & result.ToString(), .MinimumSize = New Size(80, 26), .AutoSize = True}
                    made.Add(b)
                Next
                For i = made.Count - 1 To 0 Step -1
                    row.Controls.Add(made(i))
                Next
                ' Mono's table does not widen its columns for a control that spans them: the buttons set its least width.
                table.MinimumSize = New Size(row.PreferredSize.Width, 0)
                table.Controls.Add(row, 0, 1)
                table.SetColumnSpan(row, 2)
                Controls.Add(table)

                Dim first = Math.Min(made.Count - 1, CInt(defaultButton) \ 256)
                AcceptButton = made(first)
                ActiveControl = made(first)
                Dim cancel = made.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Cancel OrElse b.DialogResult = DialogResult.No)
                If made.Count = 1 Then cancel = made(0)
                If cancel IsNot Nothing AndAlso (cancel.DialogResult = DialogResult.Cancel OrElse made.Count = 1) Then CancelButton = cancel
            End Sub

            Private Shared Function ResultsOf(buttons As MessageBoxButtons) As DialogResult()
                Select Case buttons
                    Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
                    Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
                    Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                    Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
                    Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                    Case Else : Return {DialogResult.OK}
                End Select
            End Function

            ''' <summary>
            ''' Button captions are fixed English text in this stub, whereas DevExpress takes them
            ''' from its localizer, so they do not follow the program's language.
            ''' </summary>
            Private Shared Function CaptionOf(result As DialogResult) As String
                Select Case result
                    Case DialogResult.Yes : Return "&Yes"
                    Case DialogResult.No : Return "&No"
                    Case DialogResult.Cancel : Return "Cancel"
                    Case DialogResult.Retry : Return "&Retry"
                    Case DialogResult.Abort : Return "&Abort"
                    Case DialogResult.Ignore : Return "&Ignore"
                    Case Else : Return "OK"
                End Select
            End Function

            Private Shared Function IconOf(icon As MessageBoxIcon) As Icon
                Select Case icon
                    Case MessageBoxIcon.Error : Return SystemIcons.Error
                    Case MessageBoxIcon.Warning : Return SystemIcons.Warning
                    Case MessageBoxIcon.Question : Return SystemIcons.Question
                    Case MessageBoxIcon.Information : Return SystemIcons.Information
                    Case Else : Return Nothing
                End Select
            End Function
        End Class
    End Class

End Namespace
