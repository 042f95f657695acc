''' <summary>
''' List of the firms' persons from V_Firmy_Osoby. The grid's auto-filter row does the searching;
''' a double click or "Zobraziť firmu" opens the person's firm.
''' </summary>
Public Class F_FirmyOsobyZoznam

    Private Sub F_FirmyOsobyZoznam_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The table adapter gets a new connection from ConnString before the first fill, so
            ' that Obnovit, called next, reads from that database.
            V_Firmy_OsobyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Obnovit()
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Public Sub Obnovit()
        Try
            ' The wait cursor is put back in Finally, so it returns to normal even when the fill
            ' fails and the error is shown.
            Me.Cursor = Cursors.WaitCursor
            ' The focused row handle is a position in the view, not a person's key. For example,
            ' handle 5 refocuses the sixth row of the refilled data, whichever person that now is.
            Dim ind As Integer = gwOsoby.FocusedRowHandle
            V_Firmy_OsobyTableAdapter.Fill(SQLDataDS.V_Firmy_Osoby)
            gwOsoby.FocusedRowHandle = ind
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub zobrazit_firmu()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Nothing opens when M_Rozne.prazdna finds the focused row's firm code empty.
            ' Otherwise a new firm card is made for that code.
            If Not M_Rozne.prazdna(gwOsoby.GetFocusedRowCellValue(colKODfirmy)) Then
                Dim f As New F_Firma
                f.Kodfirmy = gwOsoby.GetFocusedRowCellValue(colKODfirmy)
                f.StartPosition = FormStartPosition.CenterParent
                f.n = 0
                ' Show is modeless, so each call opens another firm card and this list stays
                ' usable beside them.
                f.Show()
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub gwOsoby_DoubleClick(sender As Object, e As EventArgs) Handles gwOsoby.DoubleClick
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        ' DoubleClick carries no location, so the current mouse position is turned into grid
        ' client coordinates and hit-tested against the view.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(View.GridControl.PointToClient(Control.MousePosition))
        ' Only a double click on a data cell opens the firm. Clicks on headers, empty space or the
        ' auto-filter row, where search text is typed, are ignored.
        If info.InRowCell And Not View.IsFilterRow(info.RowHandle) Then
            Call zobrazit_firmu()
        End If
    End Sub

    Private Sub B_zobrazit_Click(sender As Object, e As EventArgs) Handles B_zobrazit.Click
        Call zobrazit_firmu()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Call Obnovit()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwOsoby)
    End Sub

    Private Sub gwOsoby_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwOsoby.PopupMenuShowing
        Call M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwOsoby.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub grOsoby_KeyDown(sender As Object, e As KeyEventArgs) Handles grOsoby.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

End Class
