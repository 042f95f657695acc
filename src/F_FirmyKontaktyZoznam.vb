''' <summary>
''' Shows contact and activity rows from the V_Firmy_Kontakty view in a DevExpress grid and filters
''' them by a fulltext box, four text editors, a record-count editor and two lookup editors. filtruj
''' builds a WHERE clause from those editors, then clears and refills the V_Firmy_Kontakty table in
''' SQLDataDS. Load, Enter and Delete in the editors, the clear-filter button and the record-count
''' editor call filtruj directly, while the lookups and refresh buttons go through Obnovit, which
''' also restores the focused row. The focused row can be opened in F_FirmaKontakt, its company in
''' F_Firma, or it can be deleted from T_Firmy_Kontakty. Most methods catch exceptions and pass the
''' method name and exception text to M_Rozne.zobr_chybu.
''' </summary>
Public Class F_FirmyKontaktyZoznam

    ''' <summary>
    ''' StavZdroj and PripomZdroj must run before LoadData, because they give both lookups their
    ''' data source and the default key 10 that filtruj reads. The count is seeded as "1 000", and
    ''' filtruj strips the space to get TOP 1000.
    ''' </summary>
    Private Sub F_FirmyKontaktyZoznam_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            C_poc_zazn.EditValue = "1 000"
            StavZdroj()
            PripomZdroj()
            LoadData()
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' poc_zazn_zmena is attached only here, so record-count edits start querying only after the
    ''' first load. The two lookup handlers are also wired by Handles, so removing them and adding
    ''' them back leaves each attached once.
    ''' </summary>
    Private Sub LoadData()
        Try
            RemoveHandler C_poc_zazn.EditValueChanged, AddressOf poc_zazn_zmena
            RemoveHandler vpStav.EditValueChanged, AddressOf vpLookUpEdit_EditValueChanged
            RemoveHandler vpPripominat.EditValueChanged, AddressOf vpLookUpEdit_EditValueChanged

            filtruj()

            AddHandler C_poc_zazn.EditValueChanged, AddressOf poc_zazn_zmena
            AddHandler vpStav.EditValueChanged, AddressOf vpLookUpEdit_EditValueChanged
            AddHandler vpPripominat.EditValueChanged, AddressOf vpLookUpEdit_EditValueChanged
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The hit test turns the screen mouse position into grid coordinates. Only a data cell outside
    ''' the auto-filter row opens the contact, so double-clicking a header or the filter row does
    ''' nothing.
    ''' </summary>
    Private Sub gwKontakty_DoubleClick(sender As Object, e As EventArgs) Handles gwKontakty.DoubleClick
        Try
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
            Dim pt As Point = View.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(pt)
            If info.InRowCell And Not View.IsFilterRow(info.RowHandle) Then
                Call ZobrazitKontakt()
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The right button on a data cell shows MenuR at the screen mouse position. Left clicks and
    ''' clicks outside data cells only move focus, as the grid normally does.
    ''' </summary>
    Private Sub gwKontakty_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gwKontakty.RowClick
        Try
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = gwKontakty
            Dim pt As Point = View.GridControl.PointToClient(Control.MousePosition)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(pt)
            If info.InRowCell And Not View.IsFilterRow(info.RowHandle) And e.Button = Windows.Forms.MouseButtons.Right Then
                MenuR.ShowPopup(Control.MousePosition)
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Reads colKodKont from the focused row and opens F_FirmaKontakt without blocking, passing
    ''' this form to its constructor. Show returns at once, so the wait cursor lasts only while the
    ''' form is built.
    ''' </summary>
    Private Sub ZobrazitKontakt()
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not M_Rozne.prazdna(gwKontakty.GetRowCellValue(gwKontakty.FocusedRowHandle, colKodKont)) Then
                Dim f As New F_FirmaKontakt(Me)
                f.KodKont = gwKontakty.GetRowCellValue(gwKontakty.FocusedRowHandle, colKodKont)
                f.StartPosition = FormStartPosition.CenterParent
                f.Show()
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim a, f1, a1, a2, a3, a4, a5, a6, a7, a8, hv As String
            a1 = ""
            a2 = ""
            f1 = ""
            a3 = ""
            a4 = ""
            a8 = ""
            a5 = ""
            a6 = ""
            a7 = ""

            If Not M_Rozne.prazdna(EC_fulltext.EditValue) Then
                ' The fulltext value is spliced into the SQL text rather than bound as a
                ' parameter. Doubling single quotes keeps a typed quote inside the LIKE literal,
                ' so O'Neil becomes O''Neil.
                Dim fultext As String = EC_fulltext.EditValue.ToString.Replace("'", "''")
                a7 = " and (PlneMenoOsoby like '%" & fultext & "%' or PlneMenoMFOsoby like '%" & fultext & "%' or " & _
                   "Meno like '%" & fultext & "%' or PriezviskoOsoby like '%" & fultext & "%' or " & _
                    "NazovFirmy like '%" & fultext & "%' or Popis like '%" & fultext & "%' or Miesto like '%" & fultext & "%' or " & _
                    "UlicaCisloFirmy like '%" & fultext & "%' or MestoFirmy like '%" & fultext & "%' or " & _
                    "StatFirmy like '%" & fultext & "%' or TypKont like '%" & fultext & "%' or KontaktKtoMeno like '%" & fultext & "%') "
            End If

            If Not M_Rozne.prazdna(vpMenoPriezvisko.EditValue) Then
                ' This editor and the three below use named parameters that are bound after the
                ' adapter is created. The '%' wildcards are joined in SQL, so the value itself
                ' carries no wildcards.
                a1 = " and (PlneMeno like '%' + @meno + '%') "
            End If

            If Not M_Rozne.prazdna(vpMobil.EditValue) Then
                a3 = " and (Mobil like '%' + @mobil + '%' or Tel like '%' + @mobil + '%' or Skype like '%' + @mobil + '%' or Email like '%' + @mobil + '%') "
            End If

            If Not M_Rozne.prazdna(vpNazovFirmy.EditValue) Then
                a2 = " and (NazovFirmy like '%' + @nazov + '%' or Ico like '%' + @nazov + '%' or IcDPH like '%' + @nazov + '%') "
            End If

            If Not M_Rozne.prazdna(vpPopis.EditValue) Then
                f1 = " and (Popis like '%' + @popis + '%') "
            End If

            ' Key 1 also matches NULL, so a missing flag counts as not reminded. Key 10 ("all")
            ' matches neither branch and adds no condition.
            If vpPripominat.EditValue = 1 Then
                a5 = " and (Pripominat = 'False' or Pripominat is null)"
            ElseIf vpPripominat.EditValue = 2 Then
                a5 = " and Pripominat = 'True'"
            End If

            ' Works like the reminder filter: key 1 counts NULL as not ended, key 2 needs Ukoncene
            ' true, and key 10 adds nothing.
            If vpStav.EditValue = 1 Then
                a6 = " and (Ukoncene = 'False' or Ukoncene is null)"
            ElseIf vpStav.EditValue = 2 Then
                a6 = " and Ukoncene = 'True'"
            End If

            ' Joins the fragments in a fixed order. Since all of them are ANDed, the order does
            ' not change which rows are returned.
            a = a7 & a1 & hv & a3 & a2 & f1 & a5 & a6

            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                ' The table is cleared first so that rows from the previous query do not stay next
                ' to the new result.
                Me.SQLDataDS.V_Firmy_Kontakty.Clear()
                Dim cms1 As String
                ' Spaces from the count editor's display format are removed, so "10 000" becomes
                ' TOP 10000.
                cms1 = "SELECT top " & C_poc_zazn.EditValue.ToString.Replace(" ", "") & "  * from V_Firmy_Kontakty where 1=1 "
                conn.Open()
                Dim cmd1 As New SqlClient.SqlDataAdapter(cms1 & a, conn)
                ' All four parameters are added even when their fragment is absent. Appending ""
                ' turns an empty editor value into an empty string instead of Nothing.
                cmd1.SelectCommand.Parameters.AddWithValue("@meno", CStr(vpMenoPriezvisko.EditValue) & "")
                cmd1.SelectCommand.Parameters.AddWithValue("@mobil", CStr(vpMobil.EditValue) & "")
                cmd1.SelectCommand.Parameters.AddWithValue("@nazov", CStr(vpNazovFirmy.EditValue) & "")
                cmd1.SelectCommand.Parameters.AddWithValue("@popis", CStr(vpPopis.EditValue) & "")
                ' The connection is already open, so Fill leaves it open. Close and the Using
                ' block release it afterwards.
                cmd1.Fill(Me.SQLDataDS, "V_Firmy_Kontakty")
                conn.Close()
            End Using
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Attached in LoadData, not by Handles, so it fires only after the first load. It queries
    ''' directly and does not restore focus the way Obnovit does.
    ''' </summary>
    Private Sub poc_zazn_zmena(sender As Object, e As EventArgs)
        Call filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Call Obnovit()
    End Sub
    ''' <summary>
    ''' The focused row handle is saved before the requery. Without KK, focus returns to the same
    ''' position, which may now hold another record. With KK, LocateByValue finds the row whose
    ''' KodKont equals KK after the refill. MultiSelect is switched off and back on before
    ''' SelectRow, which leaves the focused row selected.
    ''' </summary>
    Public Sub Obnovit(Optional ByVal KK As Object = Nothing)
        Try
            Dim ind As Integer
            ind = gwKontakty.FocusedRowHandle
            Call filtruj()
            If KK IsNot Nothing Then
                ind = gwKontakty.LocateByValue("KodKont", KK)
            End If
            gwKontakty.FocusedRowHandle = ind
            gwKontakty.OptionsSelection.MultiSelect = False
            gwKontakty.OptionsSelection.MultiSelect = True
            gwKontakty.Focus()
            gwKontakty.SelectRow(gwKontakty.FocusedRowHandle)
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Context-menu handling for the grid is delegated to the shared M_XtraGridView module.
    ''' </summary>
    Private Sub gwKontakty_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwKontakty.PopupMenuShowing
        Call M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    ''' <summary>
    ''' Row styling is delegated to M_XtraGridView.ZmenaStyluAutoFind. Per-cell colours come from
    ''' gw_RowCellStyle below.
    ''' </summary>
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwKontakty.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub
    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles grKontakty.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub B_pridat_Click(sender As Object, e As EventArgs) Handles B_pridat.Click
        Call NovyKontakt()
    End Sub
    ''' <summary>
    ''' Sets n = 1 on F_FirmaKontakt and shows it modally, so the wait cursor stays until the dialog
    ''' closes. The list is not requeried here after the dialog closes.
    ''' </summary>
    Private Sub NovyKontakt()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim f As New F_FirmaKontakt(Me)
            f.n = 1
            f.StartPosition = FormStartPosition.CenterParent
            f.ShowDialog()
            f = Nothing
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub B_zobrazit_Click(sender As Object, e As EventArgs) Handles B_zobrazit.Click
        Call ZobrazitKontakt()
    End Sub
    ''' <summary>
    ''' Shared by the fulltext box and the four text filters. Enter runs the query. Delete clears
    ''' the editor that raised the event through a late-bound editvalue call and then runs the
    ''' query.
    ''' </summary>
    Private Sub EC_fulltext_KeyDown(sender As Object, e As KeyEventArgs) Handles vpPopis.KeyDown, EC_fulltext.KeyDown, vpMobil.KeyDown, vpNazovFirmy.KeyDown, vpMenoPriezvisko.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Call filtruj()
            End If
            If e.KeyCode = Keys.Delete Then
                sender.editvalue = Nothing
                Call filtruj()
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the text filters. The status and reminder lookups and the record count keep
    ''' their values, so they still limit the reloaded rows.
    ''' </summary>
    Private Sub B_zrus_filter_Click(sender As Object, e As EventArgs) Handles B_zrus_filter.Click
        Try
            EC_fulltext.EditValue = Nothing
            vpMenoPriezvisko.EditValue = Nothing
            vpNazovFirmy.EditValue = Nothing
            vpPopis.EditValue = Nothing
            vpMobil.EditValue = Nothing
            filtruj()
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btmObnovit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObnovit.ItemClick
        Call Obnovit()
    End Sub

    Private Sub btmPridatKontakt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmPridatKontakt.ItemClick
        Call NovyKontakt()
    End Sub
    Private Sub btmZobrazitKontakt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrazitKontakt.ItemClick
        Call ZobrazitKontakt()
    End Sub
    Private Sub btmZmazatKontakt_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazatKontakt.ItemClick
        Call DelKontakt()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, deletes by KODkont from the T_Firmy_Kontakty table, and then removes
    ''' the focused row from the grid without requerying. The grid row is removed only after
    ''' ExecuteNonQuery returns, and this method has no Try block of its own.
    ''' </summary>
    Private Sub DelKontakt()
        If Not M_Rozne.prazdna(gwKontakty.GetFocusedRowCellValue(colKodKont)) Then
            If DevExpress.XtraEditors.XtraMessageBox.Show("Chcete zmazať kontakt (aktivitu)? Zmazanie je nevratné.", "Upozornenie", _
                                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                         Windows.Forms.DialogResult.Yes Then
                Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                    Dim cmd As New SqlClient.SqlCommand
                    cmd.Connection = conn
                    cmd.CommandText = "delete T_Firmy_Kontakty where KODkont=@KODKont"
                    cmd.Parameters.AddWithValue("@KODKont", gwKontakty.GetFocusedRowCellValue(colKodKont))
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    conn.Close()
                End Using
                gwKontakty.DeleteRow(gwKontakty.FocusedRowHandle)
            End If
        End If

    End Sub
    Private Sub btmVyberPodlaStlpca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVyberPodlaStlpca.ItemClick
        M_XtraGridView.VybPodmPodlaSlpca(gwKontakty)
    End Sub

    Private Sub btmZobrFirmu_Click(sender As Object, e As EventArgs) Handles btmZobrFirmu.Click
        Call zobrazit_firmu()
    End Sub
    ''' <summary>
    ''' Opens F_FirmaKontakt's company counterpart, F_Firma, without blocking, for the colKodFirmy
    ''' value of the focused row, with n = 0. Rows without a company code open nothing.
    ''' </summary>
    Private Sub zobrazit_firmu()
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not M_Rozne.prazdna(gwKontakty.GetRowCellValue(gwKontakty.FocusedRowHandle, colKodFirmy)) Then
                Dim f As New F_Firma
                f.Kodfirmy = gwKontakty.GetRowCellValue(gwKontakty.FocusedRowHandle, colKodFirmy)
                f.StartPosition = FormStartPosition.CenterParent
                f.n = 0
                f.Show()
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btmZobrFirmu1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrFirmu1.ItemClick
        Call zobrazit_firmu()
    End Sub

    ''' <summary>
    ''' Export and printing work on gwKontakty, so they show the rows and columns as filtered in the
    ''' grid.
    ''' </summary>
    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwKontakty)
    End Sub

    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        gwKontakty.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' The keys are added as strings but stored in the Integer column, so filtruj's comparisons
    ''' with 1 and 2 match. The default of 10 selects "all", which makes filtruj add no status
    ''' condition.
    ''' </summary>
    Private Sub StavZdroj()
        Try
            Dim tabulka As New DataTable
            tabulka.Columns.Add("key", GetType(Integer))
            tabulka.Columns.Add("display", GetType(String))
            tabulka.Rows.Add("1", "neukočené")
            tabulka.Rows.Add("2", "ukončené")
            tabulka.Rows.Add("10", "všetky ")
            vpStav.Properties.DataSource = tabulka
            vpStav.Properties.ValueMember = "key"
            vpStav.Properties.DisplayMember = "display"
            vpStav.EditValue = 10
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same key scheme as StavZdroj: 1 and 2 filter the Pripominat flag, and 10 applies no
    ''' condition.
    ''' </summary>
    Private Sub PripomZdroj()
        Try
            Dim tabulka As New DataTable
            tabulka.Columns.Add("key", GetType(Integer))
            tabulka.Columns.Add("display", GetType(String))
            tabulka.Rows.Add("1", "nepripomínať")
            tabulka.Rows.Add("2", "pripomínať")
            tabulka.Rows.Add("10", "všetky ")
            vpPripominat.Properties.DataSource = tabulka
            vpPripominat.Properties.ValueMember = "key"
            vpPripominat.Properties.DisplayMember = "display"
            vpPripominat.EditValue = 10
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Lookup changes go through Obnovit, so focus is restored after the requery, unlike the text
    ''' editors, which call filtruj directly.
    ''' </summary>
    Private Sub vpLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles vpStav.EditValueChanged, vpPripominat.EditValueChanged
        Call Obnovit()
    End Sub


    ''' <summary>
    ''' Paints a row MistyRose when Pripominat is True and Ukoncene is not True. Object.Equals
    ''' treats DBNull as not True, so Pripominat True with Ukoncene NULL is highlighted. The focused
    ''' row is skipped so that it keeps the grid's focus colours.
    ''' </summary>
    Private Sub gw_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwKontakty.RowCellStyle
        Try
            Dim View1 As DevExpress.XtraGrid.Views.Grid.GridView = sender
            If Not e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle AndAlso Object.Equals(View1.GetRowCellValue(e.RowHandle, colPripominat), True) AndAlso Not Object.Equals(View1.GetRowCellValue(e.RowHandle, colUkoncene), True) Then
                If Not e.RowHandle = View1.FocusedRowHandle Then
                    e.Appearance.BackColor = System.Drawing.Color.MistyRose
                    e.Appearance.ForeColor = Color.Black
                End If
            End If
        Catch ex As Exception
            Call M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub PanelControl2_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl2.Paint

    End Sub

End Class
