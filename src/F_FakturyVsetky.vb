' Loads rows of the V_Fa view into the grid, filtered by a date range on DatZdPln and by several
' check boxes, and lets the user flag the focused invoice as excluded or restore it. The filter
' controls, refresh buttons and year-shift buttons all call filtruj, which rebuilds the SQL text,
' refills the V_Fa table of SQLDataDS and rebinds VFaBindingSource. Date-change handlers are
' attached only after the first load, and the year buttons detach them while moving both dates, so
' each action causes a single reload. Exclusion actions update T_Fa first and only then copy the
' value into the grid cell.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Public Class F_FakturyVsetky

    ''' <summary>
    ''' The default range runs from the first day of the server's current month to 31 December of
    ''' the server's year. Handlers are added after the first filtruj so that setting the two dates
    ''' here does not trigger extra reloads.
    ''' </summary>
    Private Sub F_Faktury_Load(sender As Object, e As EventArgs) Handles Me.Load
        eOd.DateTime = FirstDayOfMonth(datetime_server())
        eDo.DateTime = New DateTime(datetime_server.Year, 12, 31)
        filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub datum_EditValueChanged(sender As Object, e As System.EventArgs)
        filtruj()
    End Sub

    ''' <summary>
    ''' Each fragment starts with " and " and is appended after "where 1=1", so any of them can be
    ''' left out. While vpVsetky is checked, the check-box fragments are skipped and only the date
    ''' range applies.
    ''' </summary>
    Private Sub filtruj()
        Try
            Dim sSQL, stl1, stl2, stl3, stl4, stl5, stl6, stl7, stl8 As String
            Dim da As SqlDataAdapter
            Dim cn As SqlConnection
            Dim SQLOd, SQLDo As Date

            Me.Cursor = Cursors.WaitCursor
            stl2 = ""
            stl1 = ""
            stl3 = ""
            stl4 = ""

            'Filter na dátumy
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or ( _
                (eOd.EditValue <> Nothing And eDo.EditValue = Nothing)) Then
                ' When exactly one date is empty, the method returns without reloading and the
                ' grid keeps its previous rows; Finally still restores the cursor.
                Exit Sub
            End If
            ' The message appears when From is after To, and the old rows stay on screen.
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If

            ' With both dates empty there is no date restriction. stl5 is then a single space, and
            ' the parameter step below compares against that space.
            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                stl5 = " "
            Else
                ' Dates are rebuilt from year, month and day, which drops any time part; both
                ' bounds are inclusive.
                SQLOd = New Date(eOd.EditValue.year, eOd.EditValue.month, eOd.EditValue.day)
                SQLDo = New Date(eDo.EditValue.Year, eDo.EditValue.month, eDo.EditValue.day)
                stl5 = " and DatZdPln >= @DatOd and DatZdPln <= @DatDo"
            End If

            ' When unchecked, rows with DatStorn set are hidden.
            If eStornovane.Checked = False And vpVsetky.Checked = False Then stl2 = " and DatStorn is null "

            If eMedziSpol.Checked = False And vpVsetky.Checked = False Then stl1 = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))" '2.4.2014
            ' Unlike the other boxes, this one narrows the result when checked: only Agenda 1 to 7
            ' and 10 to 12 pass.
            If eIbaOdFa.Checked And vpVsetky.Checked = False Then stl3 = " and ((Agenda >= 1 and Agenda <= 7) or (Agenda >= 10 and Agenda <= 12)) "

            ' When unchecked, rows flagged in VylucitZFa are hidden. This is the same column that
            ' the exclusion actions write.
            If eZobrVyl.Checked = False And vpVsetky.Checked = False Then stl4 = " and VylucitZFa = 'false' "

            ' Fill adds to rows the table already holds, so the old result must be cleared first.
            SQLDataDS.V_Fa.Clear()
            sSQL = "select * from V_Fa where 1=1 " & stl5 & stl1 & stl1 & stl2 & stl3 & stl4
            cn = New SqlConnection(My.Settings.ConnString)
            Using (cn)
                cn.Open()
                da = New SqlDataAdapter(sSQL, cn)
                ' Parameters are added only when the date fragment, and so its placeholders, is
                ' part of the query.
                If stl5 <> " " Then
                    da.SelectCommand.Parameters.AddWithValue("@DatOd", SQLOd)
                    da.SelectCommand.Parameters.AddWithValue("@DatDo", SQLDo)
                End If
                da.Fill(SQLDataDS, "V_Fa")
                cn.Close()
            End Using
            VFaBindingSource.DataSource = SQLDataDS
            VFaBindingSource.DataMember = "V_Fa"

            ' Shows the refresh time, read by the helper from column Fakt of T_CasAktualizacie
            ' where KodAkt = 0.
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Fakt", "KodAkt = 0")

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwFa)
    End Sub

    Private Sub gwMat_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gwFa.PopupMenuShowing
        gridview_PopupMenuShowing(sender, e)
    End Sub
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwFa.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grFa.KeyDown
        grid_KeyDown(sender, e)
    End Sub

    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub eMedziZav_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles eMedziSpol.CheckedChanged
        filtruj()
    End Sub

    Private Sub eStornovane_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles eStornovane.CheckedChanged
        filtruj()
    End Sub

    Private Sub eIbaOdFa_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles eIbaOdFa.CheckedChanged
        filtruj()
    End Sub

    Private Sub eZobrVyl_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles eZobrVyl.CheckedChanged
        filtruj()
    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        'Obnoviť
        filtruj()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        'Vylúč z faktúry
        Try
            ' Acts only when the focused row has a KodFa. The cell is set without a reload, so a
            ' newly excluded row stays visible until the next filtruj, even with eZobrVyl
            ' unchecked.
            If Not prazdna(gwFa.GetFocusedRowCellValue(colKodFa)) Then
                VylAkcia(gwFa.GetFocusedRowCellValue(colKodFa), True)
                gwFa.SetFocusedRowCellValue(colVylucitZFa, True)
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    Private Sub gwFa_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gwFa.RowClick
        Try
            Dim hit As GridHitInfo
            Dim pt As Point
            Dim gv As GridView = gwFa
            ' MousePosition is in screen coordinates and is converted to grid client coordinates
            ' for the hit test. The menu opens for a right click on a data cell or on the empty
            ' area below the rows, but not on the filter row.
            pt = gv.GridControl.PointToClient(MousePosition)
            hit = gv.CalcHitInfo(pt)
            If (hit.InRowCell Or hit.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.EmptyRow) _
                And Not gv.IsFilterRow(hit.RowHandle) And e.Button = MouseButtons.Right Then
                MenuR.ShowPopup(MousePosition)
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the exclusion flag straight to T_Fa. Errors are passed back to the caller, which shows
    ''' them and leaves the grid's flag unchanged.
    ''' </summary>
    Private Sub VylAkcia(KodFa As Integer, Hodn As Boolean)

        Using cn As New SqlConnection(My.Settings.ConnString)
            cn.Open()

            Dim sSql As String = "update T_Fa set VylucitZFa = @VylucitZFa where KodFa = @KodFa"
            ' The key and flag go in as parameters. When no row has that KodFa, the update changes
            ' nothing and raises no error.
            Dim cmd = New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@KodFa", KodFa)
            cmd.Parameters.AddWithValue("@VylucitZFa", Hodn)

            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()
            cn.Close()
        End Using
    End Sub
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        'Zruš vylúčenie
        Try
            ' This mirrors the exclusion action but writes False to both the database and the grid
            ' cell.
            If Not prazdna(gwFa.GetFocusedRowCellValue(colKodFa)) Then
                VylAkcia(gwFa.GetFocusedRowCellValue(colKodFa), False)
                gwFa.SetFocusedRowCellValue(colVylucitZFa, False)
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    Private Sub btnRokHore_Click(sender As System.Object, e As System.EventArgs) Handles btnRokHore.Click
        'O rok vyšší
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)
        filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub btnRokDole_Click(sender As System.Object, e As System.EventArgs) Handles btnRokDole.Click
        'O rok nižší
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        ' Each editor moves only if it has a value, so an empty editor stays empty. Moving From
        ' back first keeps it before To at every step.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub


    ''' <summary>
    ''' The four boxes are disabled only as a visual cue. filtruj already ignores them while
    ''' vpVsetky is checked.
    ''' </summary>
    Private Sub vpVsetky_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles vpVsetky.CheckedChanged
        If vpVsetky.Checked = True Then
            eMedziSpol.Enabled = False
            eStornovane.Enabled = False
            eIbaOdFa.Enabled = False
            eZobrVyl.Enabled = False
        Else
            eMedziSpol.Enabled = True
            eStornovane.Enabled = True
            eIbaOdFa.Enabled = True
            eZobrVyl.Enabled = True
        End If
        filtruj()
    End Sub
End Class
