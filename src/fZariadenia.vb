' Shows rows from the V_Zariadenia view in the gwZariadenia grid and lets the user filter them,
' open, add or delete records, refresh and export. Filters come from the vp* editors, and every
' re-query goes through filtruj, which builds a parameterized SELECT, clears
' SQLDataDS.V_Zariadenia and fills it again. The lookup editors and the row-count editor re-query
' as soon as their value changes, while the text editors re-query only on Enter or Delete. Opening
' or deleting a record ends with Obnovit, which re-queries and then puts the focus back on a row.
' Errors are caught in each method and passed to zobr_chybu with the method name and exception
' text.
Imports System.Data.SqlClient
Public Class fZariadenia
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' On load, the change handlers are detached first so that filling the lookups and setting the
    ''' row count does not start queries before LoadData runs. They are attached again only at the
    ''' end, so later user changes re-query.
    ''' </summary>
    Private Sub F_FirmyZoznam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            V_ZariadeniaTableAdapter.Connection = New SqlConnection(My.Settings.ConnString)

            ' poc_zazn_zmena has no Handles clause, so this removal has nothing to remove on first
            ' load; the AddHandler below is what attaches it.
            RemoveHandler vpPocZaznamov.EditValueChanged, AddressOf poc_zazn_zmena

            ' vp_EditValueChanged is already attached through its Handles clause, so it is removed
            ' here and added back once below to leave exactly one subscription.
            RemoveHandler vpStav.EditValueChanged, AddressOf vp_EditValueChanged
            RemoveHandler vpKategoria.EditValueChanged, AddressOf vp_EditValueChanged

            'zdroj kategorie a stavy
            Call zdrojPreRoletky()

            'počet zobrazených riadkov
            vpPocZaznamov.EditValue = "5 000"

            ' Done while the handlers are detached, so the single query uses the initial value of
            ' 5 000 rows.
            Call LoadData()

            AddHandler vpPocZaznamov.EditValueChanged, AddressOf poc_zazn_zmena

            AddHandler vpStav.EditValueChanged, AddressOf vp_EditValueChanged
            AddHandler vpKategoria.EditValueChanged, AddressOf vp_EditValueChanged

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' The table adapter fill is followed right away by filtruj, which clears the same table and
    ''' re-queries with the current filters, so the grid ends up with filtruj's result.
    ''' </summary>
    Private Sub LoadData()
        Try
            V_ZariadeniaTableAdapter.Fill(SQLDataDS.V_Zariadenia)
            Call filtruj()

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Builds a query from the fixed SELECT in where_string, adds one AND condition to sub_string
    ''' for each non-empty filter editor, binds one parameter for each condition and fills
    ''' SQLDataDS.V_Zariadenia. The connection and adapter are disposed in nested Finally blocks,
    ''' and the wait cursor is reset in the outer Finally even when the query fails.
    ''' </summary>
    Private Sub filtruj()
        Try

            Dim sub_string As String
            Dim where_string As String
            Dim zaz As Integer
            Dim sqlcon As SqlConnection
            Dim sda As SqlDataAdapter

            Me.Cursor = Cursors.WaitCursor

            sub_string = ""
            where_string = ""
            ' 500 applies only when vpPocZaznamov is Nothing. If its text does not parse, TryParse
            ' sets zaz to 0 and TOP 0 returns no rows.
            zaz = 500

            If Not vpPocZaznamov.EditValue Is Nothing Then
                ' Spaces are removed so that group-separated text parses, for example "5 000"
                ' becomes "5000" and gives zaz = 5000.
                Integer.TryParse(vpPocZaznamov.EditValue.ToString.Replace(" ", ""), zaz)
            End If

            sqlcon = New SqlConnection(My.Settings.ConnString)

            Try
                'updatnutie dat 
                SQLDataDS.V_Zariadenia.Clear()


                ' WHERE 1 = 1 makes the WHERE clause valid when no filter is set and lets every
                ' filter be appended as " AND ...". TOP is applied after ORDER BY kodZariadenia
                ' DESC, so with zaz = 5000 the 5000 highest codes are kept.
                where_string = "SELECT DISTINCT TOP " & zaz.ToString & " * " & vbNewLine &
                               "FROM V_Zariadenia " & vbNewLine &
                               "WHERE 1 = 1 " & vbNewLine

                ' An editor counts as set only when its value is not Nothing, not DBNull and not
                ' blank after Trim. The same test is repeated when parameters are bound below, so
                ' each @placeholder gets exactly one parameter. If the two tests ever differed,
                ' the query would fail with an undeclared variable.
                If Not vpStav.EditValue Is Nothing AndAlso Not vpStav.EditValue Is DBNull.Value AndAlso Not vpStav.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND kodStavZariadenia = @vpStav " & vbNewLine
                End If

                If Not vpKategoria.EditValue Is Nothing AndAlso Not vpKategoria.EditValue Is DBNull.Value AndAlso Not vpKategoria.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND kodKategoriaZariadenia = @vpKategoria " & vbNewLine
                End If

                If Not vpSerioveCisloZariadenia.EditValue Is Nothing AndAlso Not vpSerioveCisloZariadenia.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloZariadenia.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND serioveCislo LIKE @vpSerioveCisloZariadenia " & vbNewLine
                End If

                If Not vpSerioveCisloPohonu.EditValue Is Nothing AndAlso Not vpSerioveCisloPohonu.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloPohonu.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND pohonSerioveCislo LIKE @vpSerioveCisloPohonu " & vbNewLine
                End If

                If Not vpSerioveCisloPrevodovky.EditValue Is Nothing AndAlso Not vpSerioveCisloPrevodovky.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloPrevodovky.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND prevodovkaSerioveCislo LIKE @vpSerioveCisloPrevodovky " & vbNewLine
                End If

                If Not vpNazovPartnera.EditValue Is Nothing AndAlso Not vpNazovPartnera.EditValue Is DBNull.Value AndAlso Not vpNazovPartnera.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND nazovFirmy LIKE @vpNazovPartnera " & vbNewLine
                End If

                ' One @vpVyhladavanie parameter is matched against ten columns joined by OR.
                ' kodZariadenia is converted to NVARCHAR so that a numeric code can be matched
                ' with LIKE.
                If Not vpVyhladavanie.EditValue Is Nothing AndAlso Not vpVyhladavanie.EditValue Is DBNull.Value AndAlso Not vpVyhladavanie.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND (" & vbNewLine &
                                     "     CONVERT(NVARCHAR(50), kodZariadenia) LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR typZariadenia LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR serioveCislo LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR pohonTypNazov LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR pohonSerioveCislo LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR prevodovkaTypNazov LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR prevodovkaSerioveCislo LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR NazovFirmy LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR Mesto LIKE @vpVyhladavanie " & vbNewLine &
                                     "     OR miestoZariadenia LIKE @vpVyhladavanie" & vbNewLine &
                                     " ) " & vbNewLine
                End If

                If Not vpMiestoZariadenia.EditValue Is Nothing AndAlso Not vpMiestoZariadenia.EditValue Is DBNull.Value AndAlso Not vpMiestoZariadenia.EditValue.ToString.Trim = "" Then
                    sub_string &= " AND miestoZariadenia LIKE @vpMiestoZariadenia " & vbNewLine
                End If


                ' The adapter receives the SQL text and the unopened connection. Parameters are
                ' added to its SelectCommand before Fill runs.
                sda = New SqlDataAdapter(where_string & sub_string & " ORDER BY kodZariadenia DESC", sqlcon)
                Try
                    If Not vpStav.EditValue Is Nothing AndAlso Not vpStav.EditValue Is DBNull.Value AndAlso Not vpStav.EditValue.ToString.Trim = "" Then
                        ' State and category are exact matches, so the raw lookup key value is
                        ' bound without wildcards.
                        sda.SelectCommand.Parameters.AddWithValue("@vpStav", vpStav.EditValue)
                    End If

                    If Not vpKategoria.EditValue Is Nothing AndAlso Not vpKategoria.EditValue Is DBNull.Value AndAlso Not vpKategoria.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpKategoria", vpKategoria.EditValue)
                    End If

                    If Not vpSerioveCisloZariadenia.EditValue Is Nothing AndAlso Not vpSerioveCisloZariadenia.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloZariadenia.EditValue.ToString.Trim = "" Then
                        ' Text filters are trimmed and wrapped in % for a substring match, for
                        ' example " AB12 " becomes "%AB12%".
                        sda.SelectCommand.Parameters.AddWithValue("@vpSerioveCisloZariadenia", "%" & vpSerioveCisloZariadenia.EditValue.ToString.Trim & "%")
                    End If

                    If Not vpSerioveCisloPohonu.EditValue Is Nothing AndAlso Not vpSerioveCisloPohonu.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloPohonu.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpSerioveCisloPohonu", "%" & vpSerioveCisloPohonu.EditValue.ToString.Trim & "%")
                    End If

                    If Not vpSerioveCisloPrevodovky.EditValue Is Nothing AndAlso Not vpSerioveCisloPrevodovky.EditValue Is DBNull.Value AndAlso Not vpSerioveCisloPrevodovky.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpSerioveCisloPrevodovky", "%" & vpSerioveCisloPrevodovky.EditValue.ToString.Trim & "%")
                    End If

                    If Not vpNazovPartnera.EditValue Is Nothing AndAlso Not vpNazovPartnera.EditValue Is DBNull.Value AndAlso Not vpNazovPartnera.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpNazovPartnera", "%" & vpNazovPartnera.EditValue.ToString.Trim & "%")
                    End If

                    If Not vpVyhladavanie.EditValue Is Nothing AndAlso Not vpVyhladavanie.EditValue Is DBNull.Value AndAlso Not vpVyhladavanie.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpVyhladavanie", "%" & vpVyhladavanie.EditValue.ToString.Trim & "%")
                    End If

                    If Not vpMiestoZariadenia.EditValue Is Nothing AndAlso Not vpMiestoZariadenia.EditValue Is DBNull.Value AndAlso Not vpMiestoZariadenia.EditValue.ToString.Trim = "" Then
                        sda.SelectCommand.Parameters.AddWithValue("@vpMiestoZariadenia", "%" & vpMiestoZariadenia.EditValue.ToString.Trim & "%")
                    End If


                    ' The connection is opened explicitly, so Fill leaves it open, and the Dispose
                    ' in the outer Finally closes it.
                    sqlcon.Open()
                    ' Rows go into the same V_Zariadenia table that was cleared above, so only
                    ' this query's rows remain in it.
                    sda.Fill(SQLDataDS, "V_Zariadenia")

                Finally
                    If sda IsNot Nothing Then
                        sda.Dispose()
                    End If
                End Try
            Finally
                If sqlcon IsNot Nothing Then
                    sqlcon.Dispose()
                End If
            End Try

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Binds the category and state lookups to code tables in F_Main.ParamProg.DSCis. The key
    ''' columns kodKategoriaZariadenia and kodStavZariadenia are the values that filtruj compares
    ''' against the view.
    ''' </summary>
    Private Sub zdrojPreRoletky()
        Try
            mLookUpEdit.ConfigureLookUpEdit(vpKategoria, F_Main.ParamProg.DSCis, "T_Cis_KategorieZariadeni", "kodKategoriaZariadenia", "kategoriaZariadenia", Nothing, "[kategoriaZariadenia] DESC", Nothing, True, "", 20, False)
            mLookUpEdit.ConfigureLookUpEdit(vpStav, F_Main.ParamProg.DSCis, "T_Cis_StavyZariadenia", "kodStavZariadenia", "stavZariadenia", Nothing, "[stavZariadenia] DESC", Nothing, True, "", 20, False)

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Re-queries and then puts the focus back. With no KZ, the previously focused row handle is
    ''' reused, and that handle is a position, so after the re-query it may point to a different
    ''' record. With KZ, the row whose kodZariadenia equals KZ is searched for.
    ''' </summary>
    Public Sub Obnovit(Optional ByVal KZ As Object = Nothing)
        Try
            Dim rowhandle As Integer = gwZariadenia.FocusedRowHandle

            filtruj()

            If Not KZ Is Nothing Then
                ' Column filters and custom sorting are cleared, and the code column is sorted
                ' descending, so that a hidden or reordered row does not stop LocateByValue from
                ' finding KZ.
                gwZariadenia.ClearColumnsFilter()
                gwZariadenia.ClearSorting()
                colkodZariadenia.SortOrder = DevExpress.Data.ColumnSortOrder.Descending

                rowhandle = gwZariadenia.LocateByValue("kodZariadenia", KZ)

                ' LocateByValue returns Integer.MinValue when no visible row matches. All filter
                ' editors are then cleared through vpDefaultFilter_Click, which re-queries, and
                ' the search is repeated once. If the row is still not found, the focus is left
                ' unchanged.
                If rowhandle = Integer.MinValue Then
                    vpDefaultFilter_Click(Me, System.EventArgs.Empty)
                    rowhandle = gwZariadenia.LocateByValue("kodZariadenia", KZ)
                End If
            End If

            If Not rowhandle = Integer.MinValue Then
                gwZariadenia.FocusedRowHandle = rowhandle
                ' Selection mode is switched off and on again before the located row is selected
                ' and scrolled into view.
                gwZariadenia.OptionsSelection.MultiSelect = False
                gwZariadenia.OptionsSelection.MultiSelect = True
                gwZariadenia.Focus()
                gwZariadenia.SelectRow(gwZariadenia.FocusedRowHandle)
                gwZariadenia.MakeRowVisible(gwZariadenia.FocusedRowHandle)
            End If


        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' After the shared menu handling, a right-click on a data row focuses and selects only that
    ''' row and suppresses the grid's own menu through e.Allow = False. MenuR is shown instead, so
    ''' its actions work on the row under the mouse.
    ''' </summary>
    Private Sub gwMat_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwZariadenia.PopupMenuShowing
        Call gridview_PopupMenuShowing(sender, e)

        If e.HitInfo.InRow AndAlso gwZariadenia.IsDataRow(e.HitInfo.RowHandle) Then
            gwZariadenia.FocusedRowHandle = e.HitInfo.RowHandle
            gwZariadenia.ClearSelection()
            gwZariadenia.SelectRow(e.HitInfo.RowHandle)
            e.Allow = False

            MenuR.ShowPopup(MousePosition)
        End If
    End Sub

    Private Sub btmPridatZariadenie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmPridatZariadenie.ItemClick
        noveZariadenie()
    End Sub


    Private Sub btmZobrazitZariadenie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrazitZariadenie.ItemClick
        zobrazitZariadenie()
    End Sub


    Private Sub btmObnovit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObnovit.ItemClick
        Obnovit()
    End Sub

    Private Sub btmZmazatZariadenie_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazatZariadenie.ItemClick
        ZmazatZariadenie()
    End Sub

    Private Sub btZmazat_Click(sender As Object, e As EventArgs) Handles btZmazat.Click
        ZmazatZariadenie()
    End Sub

    ''' <summary>
    ''' Deletes the focused record from dbo.T_Zariadenia after confirmation. Group rows and other
    ''' non-data handles end the method before any value is read.
    ''' </summary>
    Private Sub ZmazatZariadenie()
        Dim KodZariadenie As Long
        Dim spravasuhlas As String

        Dim sqlcon As SqlConnection
        Dim cmd As SqlCommand

        If Not gwZariadenia.IsDataRow(gwZariadenia.FocusedRowHandle) Then
            Exit Sub
        End If

        ' The code is read as Int64 to match the BigInt parameter used in the DELETE.
        KodZariadenie = Convert.ToInt64(gwZariadenia.GetFocusedRowCellValue("kodZariadenia"))
        spravasuhlas = "Kód: " & KodZariadenie.ToString &
                       vbNewLine & "Typ: " & Convert.ToString(gwZariadenia.GetFocusedRowCellValue("typZariadenia")) &
                       vbNewLine & "Sériové číslo: " & Convert.ToString(gwZariadenia.GetFocusedRowCellValue("serioveCislo"))

        ' MessageBoxDefaultButton.Button2 makes No the default answer. Only Yes leads on to the
        ' DELETE, and any other result exits.
        If DevExpress.XtraEditors.XtraMessageBox.Show("Naozaj chcete natrvalo zmazať toto zariadenie?" & vbNewLine & vbNewLine &
                                                      spravasuhlas,
                                                      "Zmazať zariadenie", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
        Else
            Exit Sub
        End If

        Try


            sqlcon = New SqlClient.SqlConnection(My.Settings.ConnString)
            Try
                cmd = New SqlCommand("DELETE FROM dbo.T_Zariadenia WHERE kodZariadenia = @kod", sqlcon)
                Try
                    cmd.Parameters.Add("@kod", SqlDbType.BigInt).Value = KodZariadenie

                    sqlcon.Open()

                    cmd.ExecuteNonQuery()

                Finally
                    If cmd IsNot Nothing Then
                        cmd.Dispose()
                    End If
                End Try
            Finally
                If sqlcon IsNot Nothing Then
                    sqlcon.Dispose()
                End If
            End Try
            ' Runs only when the DELETE did not throw, so the grid is re-queried only after a
            ' successful delete.
            Call Obnovit()

        Catch ex As SqlClient.SqlException
            ' SQL Server error 547 is a constraint conflict, such as rows in other tables still
            ' referencing this code. It gets a message box, and every other database error goes to
            ' zobr_chybu.
            If ex.Number = 547 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Zariadenie nie je možné zmazať, pretože je použité v súvisiacich záznamoch.", "Zmazať zariadenie", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Call zobr_chybu(ex.ToString)
            End If

        Catch ex As Exception
            Call zobr_chybu(ex.ToString)
        End Try
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwZariadenia.RowStyle
        Call ZmenaStyluAutoFind(sender, e)
    End Sub


    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles grZariadenia.KeyDown
        Call grid_KeyDown(sender, e)
    End Sub

    Private Sub btmVyberPodlaStlpca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVyberPodlaStlpca.ItemClick
        Call VybPodmPodlaSlpca(gwZariadenia)
    End Sub


    Private Sub gw_RowCellStyle(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwZariadenia.RowCellStyle
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every filter editor except the row-count editor. Clearing vpStav and vpKategoria can
    ''' fire vp_EditValueChanged and start its own queries. The text editors do not re-query when
    ''' their value changes, so the explicit filtruj call at the end is what applies their cleared
    ''' values.
    ''' </summary>
    Private Sub vpDefaultFilter_Click(sender As System.Object, e As System.EventArgs) Handles vpDefaultFilter.Click
        Try
            vpStav.EditValue = Nothing
            vpKategoria.EditValue = Nothing
            vpSerioveCisloPohonu.EditValue = Nothing
            vpSerioveCisloPrevodovky.EditValue = Nothing
            vpSerioveCisloZariadenia.EditValue = Nothing
            vpNazovPartnera.EditValue = Nothing

            vpVyhladavanie.EditValue = Nothing
            vpMiestoZariadenia.EditValue = Nothing

            Call filtruj()

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Attached only at the end of form load, so a changed row count re-queries immediately.
    ''' </summary>
    Private Sub poc_zazn_zmena(sender As Object, e As EventArgs)
        Call filtruj()
    End Sub

    Private Sub btPridat_Click(sender As System.Object, e As System.EventArgs) Handles btPridat.Click
        noveZariadenie()
    End Sub

    ''' <summary>
    ''' Opens fZariadenie modally with n set to 1. Unlike zobrazitZariadenie, nothing is re-queried
    ''' after the dialog closes.
    ''' </summary>
    Private Sub noveZariadenie()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim f_01 As New fZariadenie(Me)
            f_01.n = 1

            f_01.StartPosition = FormStartPosition.CenterParent
            f_01.ShowDialog()
            ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
            ' disposed here.
            f_01.Dispose()
            f_01 = Nothing


        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btZobrazit_Click(sender As Object, e As EventArgs) Handles btZobrazit.Click
        zobrazitZariadenie()
    End Sub


    ''' <summary>
    ''' Opens the focused record in fZariadenie by setting its kodZariadenia, and does nothing when
    ''' the focused handle is not a data row or prazdna reports the code cell as empty. After the
    ''' dialog closes, Obnovit re-queries so that edits appear and the previous row position keeps
    ''' the focus.
    ''' </summary>
    Private Sub zobrazitZariadenie()
        Try
            If Not gwZariadenia.IsDataRow(gwZariadenia.FocusedRowHandle) Then
                Exit Sub
            End If

            If Not prazdna(gwZariadenia.GetFocusedRowCellValue(colkodZariadenia)) Then
                Me.Cursor = Cursors.WaitCursor

                Dim f_01 As New fZariadenie(Me)
                f_01.kodZariadenia = gwZariadenia.GetFocusedRowCellValue(colkodZariadenia)

                f_01.StartPosition = FormStartPosition.CenterParent
                f_01.ShowDialog()
                f_01.Dispose()
                f_01 = Nothing

                Call Obnovit()
            End If

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The hit test uses the current mouse position, so only a double-click on a data cell opens
    ''' the record. Double-clicks on headers, empty space or the auto filter row are ignored.
    ''' </summary>
    Private Sub gw_doubleClick(sender As Object, e As EventArgs) Handles gwZariadenia.DoubleClick
        Try
            Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = sender
            Dim pointClient As Point = gridview.GridControl.PointToClient(MousePosition)
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gridview.CalcHitInfo(pointClient)

            If hitInfo.InRowCell And gridview.IsFilterRow(hitInfo.RowHandle) = False Then
                zobrazitZariadenie()
            End If

        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Call Obnovit()
    End Sub

    ''' <summary>
    ''' Lookup filters re-query as soon as their value changes.
    ''' </summary>
    Private Sub vp_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles vpKategoria.EditValueChanged,
                                                                                            vpStav.EditValueChanged
        Call filtruj()
    End Sub

    Private Sub vp_KeyDown(sender As Object, e As KeyEventArgs) Handles vpVyhladavanie.KeyDown, vpSerioveCisloZariadenia.KeyDown,
                                                                        vpSerioveCisloPohonu.KeyDown, vpSerioveCisloPrevodovky.KeyDown,
                                                                        vpNazovPartnera.KeyDown, vpMiestoZariadenia.KeyDown

        Try
            ' Enter re-queries with the current text. Delete clears the whole field rather than a
            ' single character, then re-queries.
            If e.KeyCode = Keys.Enter Then
                Call filtruj()
            End If

            If e.KeyCode = Keys.Delete Then
                ' sender is typed as Object, so editvalue is resolved late-bound at run time. This
                ' lets one handler serve all six text editors.
                sender.editvalue = Nothing
                Call filtruj()
            End If


        Catch ex As Exception
            Call zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
        Call ExportGridToXls(Me.gwZariadenia)
    End Sub


End Class
