' Loads the rows of the V_Uzivatelia view into the SQLDataDS dataset through filtruj, which runs
' on load, from both refresh commands and after a confirmed delete. Adding, opening and deleting
' go through PridatUziv, OtvoritUziv and ZmazatUziv, reached from toolbar buttons, the MenuR popup
' or a double-click. Opening, deleting and the password form act on the KodUziv of the focused row
' and do nothing when prazdna reports it empty. Errors caught here are shown through zobr_chybu,
' prefixed with the method name.
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Lists user accounts in a read-only grid and opens the add form, and the edit and password forms
''' for the focused row.
''' </summary>
Public Class F_Uzivatelia
    Private Sub F_Uzivatelia_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            filtruj()
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Runs whether or not the load failed, and empties every SqlClient connection pool in
            ' the process, not only the one this form used.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' When eIbaPlatne is checked, the query becomes "SELECT * FROM V_Uzivatelia where 1=1
            ' and (Aktiv = 'true')". The "where 1=1" lets the optional condition be appended with
            ' a leading "and".
            Dim iba_platne_sql As String = If(eIbaPlatne.Checked = True, " and (Aktiv = 'true')", "")
            Using myConn As New SqlClient.SqlConnection(My.Settings.ConnString)


                ' Fill adds rows to whatever the table already holds, so clearing first keeps a
                ' refresh from stacking the new result on top of the old one.
                SQLDataDS.V_Uzivatelia.Clear()

                Dim strSQL As String = "SELECT   * "
                strSQL &= " FROM V_Uzivatelia  "
                strSQL &= " where 1=1 "

                myConn.Open()

                Dim da = New SqlClient.SqlDataAdapter(strSQL & iba_platne_sql, myConn)
                da.Fill(SQLDataDS, "V_Uzivatelia")
                myConn.Close()
            End Using

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Restored in Finally so a failed query does not leave the wait cursor showing.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub B_zobrazit_Click(sender As System.Object, e As System.EventArgs) Handles B_zobrazit.Click
        OtvoritUziv()
    End Sub

    Private Sub B_pridat_Click(sender As System.Object, e As System.EventArgs) Handles B_pridat.Click
        PridatUziv()
    End Sub

    Private Sub PridatUziv()
        Try
            ' Adding does not depend on the focused row, so the form opens even while the grid
            ' is empty. The form gets n = 1 and no KodUziv.
            Me.Cursor = Cursors.WaitCursor
            Dim produkt_Form As New F_Uzivatel With {.n = 1}
            produkt_Form.StartPosition = FormStartPosition.CenterParent
            ' ShowDialog blocks until the form closes. The list is not reloaded afterwards; the
            ' refresh commands do that.
            produkt_Form.ShowDialog()
            produkt_Form = Nothing

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub gwUzivatelia_DoubleClick(sender As Object, e As EventArgs) Handles gwUzivatelia.DoubleClick
        Dim view As GridView = DirectCast(sender, GridView)
        Dim point As Point = view.GridControl.PointToClient(MousePosition)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(point)
        ' Only a double-click on a data cell opens the user. Clicks on headers, empty space or the
        ' auto-filter row are ignored.
        If info.InRowCell And Not view.IsFilterRow(info.RowHandle) Then
            OtvoritUziv()
        End If
    End Sub

    Private Sub OtvoritUziv()
        Try
            Me.Cursor = Cursors.WaitCursor
            If prazdna(gwUzivatelia.GetFocusedRowCellValue(colKodUziv)) = False Then
                ' Edit mode sets only KodUziv. CInt throws on a non-numeric value, and the Catch
                ' below reports it.
                Dim produkt_Form As New F_Uzivatel With {.KodUziv = CInt(gwUzivatelia.GetFocusedRowCellValue(colKodUziv))}
                produkt_Form.StartPosition = FormStartPosition.CenterParent
                produkt_Form.ShowDialog()
                produkt_Form = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

  
    Private Sub gwUzivatelia_RowClick(sender As Object, e As RowClickEventArgs) Handles gwUzivatelia.RowClick
        Try
            Dim view As GridView = gwUzivatelia
            Dim point As Point = view.GridControl.PointToClient(MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(point)

            ' The popup appears only for a right-click on a data cell outside the filter row. The
            ' hit is recomputed from the current mouse position, not taken from e.
            If info.InRowCell And Not view.IsFilterRow(info.RowHandle) And e.Button = MouseButtons.Right Then
                MenuR.ShowPopup(MousePosition)
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btmPridat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmPridat.ItemClick
        PridatUziv()
    End Sub

    Private Sub btmZobrazit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrazit.ItemClick
        OtvoritUziv()
    End Sub

    Private Sub btmObnovit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObnovit.ItemClick
        filtruj()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        VybPodmPodlaSlpca(gwUzivatelia)
    End Sub

    Private Sub btmZmazat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazat.ItemClick
        ZmazatUziv()
    End Sub

    Private Sub ZmazatUziv()
        Try
            ' With no usable key in the focused row, nothing is asked or deleted.
            If prazdna(gwUzivatelia.GetFocusedRowCellValue(colKodUziv)) Then Exit Sub
            ' The prompt names the user from colMeno. Only Yes leads to the delete and the reload.
            If DevExpress.XtraEditors.XtraMessageBox.Show("Chcete zmazať užívateľa " & Convert.ToString(gwUzivatelia.GetFocusedRowCellValue(colMeno)) & "? Zmazanie je nevratné.", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Try
                    Using dbConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                        Using dbCommand As New SqlClient.SqlCommand("delete T_Uzivatelia where KodUziv=@KodUziv", dbConnection)
                            ' The key is passed as a parameter. The message box is modal, so it is
                            ' still the row that was focused when the user confirmed.
                            dbCommand.Parameters.AddWithValue("@KodUziv", gwUzivatelia.GetFocusedRowCellValue(colKodUziv))
                            dbConnection.Open()
                            dbCommand.ExecuteNonQuery()
                        End Using
                    End Using
                Catch ex As SqlClient.SqlException When ex.Number = 547
                    ' SQL Server error 547 is a constraint conflict, meaning other data still
                    ' references this user. Only that error gets this message and falls through to
                    ' the reload. Any other SqlException goes to the outer Catch, and filtruj is
                    ' skipped.
                    DevExpress.XtraEditors.XtraMessageBox.Show("Užívateľa nie je možné zmazať, pretože má naviazané údaje. Môžete ho zneplatniť (Aktív).", "Užívateľa nie je možné zmazať", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Try
                ' Reloads after a successful delete and after the 547 case, so the grid matches
                ' the table.
                filtruj()
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub gwMat_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gwUzivatelia.PopupMenuShowing
        ' Menu, row style and key handling are passed on to shared helpers, which receive the view
        ' or grid control.
        gridview_PopupMenuShowing(CType(sender, GridView), e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As RowStyleEventArgs) Handles gwUzivatelia.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl_KeyDown(sender As Object, e As KeyEventArgs) Handles grUzivatelia.KeyDown
        grid_KeyDown(CType(sender, DevExpress.XtraGrid.GridControl), e)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            If prazdna(gwUzivatelia.GetFocusedRowCellValue(colKodUziv)) = False Then
                Dim produkt_Form As New F_ZmenaHesla
                produkt_Form.StartPosition = FormStartPosition.CenterParent
                ' The raw cell value is assigned without CInt, unlike in OtvoritUziv.
                produkt_Form.KODUziv = gwUzivatelia.GetFocusedRowCellValue(colKodUziv)
                produkt_Form.Text = "Zmena hesla pre užívateľa: " & gwUzivatelia.GetFocusedRowCellValue(colMeno)
                ' Show is non-modal, so this list stays usable while the password form is open.
                ' Clearing the local reference does not close that form.
                produkt_Form.Show()
                produkt_Form = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
End Class
