' A form that lists file records from the V_Subory view in a DevExpress grid. The list can be
' narrowed by a free-text box and a file-type lookup. From the list the user can open, download,
' copy, view, print, export or delete the focused file. Loading fills the type lookup and then
' queries; every refresh, filter key and type change ends in filtruj, which refills the V_Subory
' table of SQLDataDS that the grid displays. Row actions read the focused row's KodSubor and hand
' it to helpers outside this class, and most handlers catch errors and show them through
' zobr_chybu instead of letting them propagate.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class F_Subory

    Private Sub F_Subory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The change handler is detached while the lookup is filled, so that populating
            ' vpTypSub cannot start a query before access setup and the first LoadData; it is
            ' attached again only after the initial load.
            RemoveHandler vpTypSub.EditValueChanged, AddressOf vpTypSub_EditValueChanged
            M_Roletky.LookUpEdit_TypSub(F_Main.ParamProg.DSCis, vpTypSub)
            NastavFormPristup()
            LoadData()
            AddHandler vpTypSub.EditValueChanged, AddressOf vpTypSub_EditValueChanged
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        End Try
    End Sub
    Private Sub LoadData()
        Try
            filtruj()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        End Try
    End Sub

    Sub filtruj()
        Try
            Cursor = Cursors.WaitCursor
            Dim sSQL As String = ""
            Dim sFilter As String = ""
            Dim textHladat As String = ""

            ' The text is matched as a substring of either Popis or NazovSuboru. It is sent as a
            ' parameter rather than spliced into the SQL, but % or _ typed by the user still act
            ' as LIKE wildcards because the value is wrapped in '%' on the server.
            If Not prazdna(vpFulltext.EditValue) Then
                textHladat = CStr(vpFulltext.EditValue)
                sFilter = " and (Popis like '%' + @textHladat + '%' " &
                    "or NazovSuboru like '%' + @textHladat + '%') "
            End If
            If Not prazdna(vpTypSub.EditValue) Then sFilter &= " and KodTypSubor = @KodTypSub "


            Using SQLConn As New SqlConnection(My.Settings.ConnString)
                ' Clearing first makes Fill replace the grid's rows with the new result instead of
                ' adding them to the previous one.
                SQLDataDS.V_Subory.Clear()

                ' The constant 1=1 lets each optional clause start with "and" whichever filters
                ' are present; with both inputs empty, every row of the view is returned.
                sSQL = "SELECT  * from V_Subory where 1=1 " & sFilter
                SQLConn.Open()
                Dim SQLAdapt1 = New SqlDataAdapter(sSQL, SQLConn)
                ' Both parameters are added on every call, even when their clause was not
                ' appended. KodTypSub becomes DBNull when the lookup is empty, and in that case
                ' its clause is absent anyway.
                SQLAdapt1.SelectCommand.Parameters.AddWithValue("@textHladat", textHladat)
                SQLAdapt1.SelectCommand.Parameters.AddWithValue("@KodTypSub", If(prazdna(vpTypSub.EditValue), DBNull.Value, vpTypSub.EditValue))
                SQLAdapt1.Fill(SQLDataDS, "V_Subory")
                SQLConn.Close()
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        Finally
            ' Runs on success and on error, so the wait cursor never stays on after a failed
            ' query.
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub gw_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwSubory.RowCellStyle
        Try
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        End Try
    End Sub

    Private Sub NastavFormPristup()
    End Sub
    Private Sub gwSubory_DoubleClick(sender As Object, e As EventArgs) Handles gwSubory.DoubleClick
        Try
            With gwSubory
                ' Hit-testing the current mouse position means a double-click on a header, empty
                ' space or the auto-filter row does nothing; only a real data cell opens the file.
                Dim hitinfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = .CalcHitInfo(Me.gwSubory.GridControl.PointToClient(Control.MousePosition))
                If hitinfo.InRowCell = True And .IsFilterRow(hitinfo.RowHandle) = False Then
                    OtvSubor()
                End If
            End With
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        End Try
    End Sub
    Private Sub OtvSubor()
        Try
            ' An empty key means no row is focused (for example, an empty list), so nothing is
            ' opened.
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                OpenSubor(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        Finally
            ' Called after every open attempt, whether it succeeded or threw.
            mem.FlushMemory()
        End Try
    End Sub

    Private Sub gwCP_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwSubory.PopupMenuShowing
        gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwSubory.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub
    Private Sub grCP_KeyDown(sender As Object, e As KeyEventArgs) Handles grSubory.KeyDown
        grid_KeyDown(sender, e)
    End Sub
    Private Sub gwSubory_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gwSubory.RowClick
        Try
            With gwSubory
                Dim hitinfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = .CalcHitInfo(Me.gwSubory.GridControl.PointToClient(Control.MousePosition))
                ' The context menu MenuR appears at the cursor only for a right-click on a data
                ' cell, not for the filter row.
                If hitinfo.InRowCell = True And .IsFilterRow(hitinfo.RowHandle) = False And e.Button = MouseButtons.Right Then
                    MenuR.ShowPopup(Control.MousePosition)
                End If
            End With
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        End Try
    End Sub
    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Obnovit()
    End Sub
    ''' <summary>
    ''' Re-queries and restores focus by row handle, which is a position, not a record key: if focus
    ''' was on handle 5 and rows above it changed, handle 5 now shows a different record.
    ''' MultiSelect is switched off and on to reset the selection before the refocused row is
    ''' selected again.
    ''' </summary>
    Sub Obnovit()
        Dim FocusRow As Int32 = gwSubory.FocusedRowHandle
        filtruj()
        gwSubory.FocusedRowHandle = FocusRow
        gwSubory.OptionsSelection.MultiSelect = False
        gwSubory.OptionsSelection.MultiSelect = True
        gwSubory.Focus()
        gwSubory.SelectRow(gwSubory.FocusedRowHandle)
    End Sub

    Private Sub ZobrazitZaznam()
        Try
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                Cursor = Cursors.WaitCursor
                ' The detail form gets this form as its owner argument and KODSubor before Show.
                ' It opens modeless, so clearing frm only drops the local reference and the window
                ' stays open.
                Dim frm As New F_Subor(Me, Nothing, Nothing, Nothing)
                frm.KODSubor = gwSubory.GetFocusedRowCellValue(colKodSubor)
                frm.StartPosition = FormStartPosition.CenterParent
                frm.Show()
                frm = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
            Return
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnZobrazit_Click(sender As Object, e As EventArgs) Handles btnZobrZaznSub.Click
        ZobrazitZaznam()
    End Sub
    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwSubory)
    End Sub

    Private Sub btmObnovit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Obnovit()
    End Sub

    Private Sub btmZobr_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrZaznam.ItemClick
        ZobrazitZaznam()
    End Sub

    Private Sub btmZmazat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazat.ItemClick
        ZmazatSub()
    End Sub

    Private Sub btmObnovit_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObnovit.ItemClick
        Obnovit()
    End Sub

    Private Sub btnOtvSub_Click(sender As Object, e As EventArgs) Handles btnOtvSub.Click
        OtvSubor()
    End Sub

    Private Sub btmZobrSubor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmOtvSubor.ItemClick
        OtvSubor()
    End Sub
    Private Sub ZmazatSub()
        Try
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                ' Answering No leaves both the stored file and the table row untouched.
                Dim reply As DialogResult = XtraMessageBox.Show("Zmazať súbor? Zmazanie je nevratné.", "Upozornenie.", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If reply = DialogResult.No Then
                    Return
                Else
                    ' A row without a file name has only its T_Subory record deleted. Otherwise
                    ' ZmazatSubor must return 1 before the record is removed; any other result
                    ' returns at once and skips the refresh. The key is concatenated into the
                    ' condition text passed to DeleteZazn.
                    If prazdna(gwSubory.GetFocusedRowCellValue(colNazovSuboru)) Then
                        DeleteZazn("T_Subory", "KodSubor = " & gwSubory.GetFocusedRowCellValue(colKodSubor), False)
                    Else
                        If ZmazatSubor(CInt(gwSubory.GetFocusedRowCellValue(colKodSubor)), False) = 1 Then
                            DeleteZazn("T_Subory", "KodSubor = " & gwSubory.GetFocusedRowCellValue(colKodSubor), False)
                        Else
                            Return
                        End If
                    End If

                    ' Reloads the list so the deleted record disappears.
                    ObnovitSubory()
                End If

            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Repeats the Obnovit steps. After a delete, the kept handle usually lands on the row that
    ''' moved up into the deleted row's position.
    ''' </summary>
    Sub ObnovitSubory()
        Dim FocusRow As Int32 = gwSubory.FocusedRowHandle
        filtruj()
        gwSubory.FocusedRowHandle = FocusRow
        gwSubory.OptionsSelection.MultiSelect = False
        gwSubory.OptionsSelection.MultiSelect = True
        gwSubory.Focus()
        gwSubory.SelectRow(gwSubory.FocusedRowHandle)
    End Sub
    Private Sub vpZmluva_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                filtruj()
            End If
            If e.KeyCode = Keys.Delete Then
                ' Late-bound access on sender, so the same code clears whichever editor raised the
                ' key.
                sender.editvalue = Nothing
                filtruj()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub B_zrus_filter_Click(sender As Object, e As EventArgs)
        Obnovit()
    End Sub

    Private Sub btnStiahnut_Click(sender As Object, e As EventArgs) Handles btnStiahnut.Click
        StiahSubor()
    End Sub

    Private Sub StiahSubor()
        Try
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                UlozAko(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub
    Private Sub CopyDoSchranky()
        Try
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                UlozDoClipBoardu(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub btnCopyClip_Click(sender As Object, e As EventArgs) Handles btnCopyClip.Click
        CopyDoSchranky()
    End Sub

    Private Sub btmUlozitSubor_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmUlozitSubor.ItemClick
        StiahSubor()
    End Sub

    Private Sub btmUlozitDoSchranky_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmUlozitDoSchranky.ItemClick
        CopyDoSchranky()
    End Sub

    Private Sub B_zrus_filter_Click_1(sender As Object, e As EventArgs) Handles B_zrus_filter.Click
        ' Clearing vpTypSub raises its EditValueChanged, which already runs filtruj; Obnovit then
        ' queries once more and restores focus.
        vpFulltext.EditValue = Nothing
        vpTypSub.EditValue = Nothing
        Obnovit()
    End Sub

    ''' <summary>
    ''' Enter applies the current filters. Delete empties the editor that has focus and re-queries;
    ''' on the type lookup, that change also fires EditValueChanged, so the query can run twice.
    ''' </summary>
    Private Sub EC_fulltext_KeyDown(sender As Object, e As KeyEventArgs) Handles vpFulltext.KeyDown, vpTypSub.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                filtruj()
            End If
            If e.KeyCode = Keys.Delete Then
                sender.editvalue = Nothing
                filtruj()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A type selection filters immediately, while the free-text box waits for Enter.
    ''' </summary>
    Private Sub vpTypSub_EditValueChanged(sender As Object, e As EventArgs) Handles vpTypSub.EditValueChanged
        filtruj()
    End Sub

    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        ' Previews the grid as currently displayed, including any grid-side filtering and sorting
        ' on top of the SQL filter.
        gwSubory.ShowPrintPreview()
    End Sub
End Class
