' Loads rows from V_OperacieOdpis into a DevExpress grid, filtered by a date range and optionally
' by a set of excluded orders and worker codes. filtruj builds the SQL and refills SQLDataDS, and
' every control event (load, date edits, refresh, the exclusion checkbox, year shift) ends by
' calling it. The query also computes a Vyluc flag, which gw_RowCellStyle uses to tint rows. The
' date editors' change handlers are attached in code so the year-shift buttons can detach them
' while they move both dates.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Public Class F_VykonyPoOperPoSprac
    ''' <summary>
    ''' Holds the last exclusion clause built by filtruj, so eCoJeVyluc can show it, and is empty
    ''' when exclusion is off.
    ''' </summary>
    Private pVyluc As String = ""

    Private Sub F_VykonyRokMesiac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults are set before the change handlers are attached, so loading queries once rather
        ' than once per editor.
        eOd.EditValue = FirstDayOfMonth(Today())
        eDo.EditValue = LastDayOfMonth(Today())
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub
    Private Sub filtruj()

        Dim dod As Date
        Dim ddo As Date
        Dim dotaz_v_pd As String

        Try
            Me.Cursor = Cursors.WaitCursor

            ' If exactly one date is empty, nothing is reloaded; the Exit Sub still runs the
            ' Finally block, so the cursor is restored.
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) _
                Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
                Exit Sub
            End If

            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If

            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                dotaz_v_pd = " "
            Else
                ' Only the date parts are used, so both parameters fall at midnight; @ddo takes
                ' the start date (eOd) and @dod the end date (eDo).
                ddo = New Date(eOd.EditValue.year, eOd.EditValue.month, eOd.EditValue.day)
                dod = New Date(eDo.EditValue.Year, eDo.EditValue.month, eDo.EditValue.day)
                dotaz_v_pd = " and Kdy >= @ddo and Kdy <= @dod "
            End If

            ' The clause begins with "and" so it can be appended after "where 1=1" and the
            ' optional date condition.
            If eVyluc.Checked = True Then
                'vylucit
                pVyluc = "and (SUBSTRING(Prikaz, 3, 3) <> 'REA') AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRA')  AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRJ') AND (Prikaz NOT LIKE 'Réžia%') AND (Prikaz NOT LIKE 'Messer%') AND "
                pVyluc += " (Prikaz NOT LIKE '%RÉŽIA%') AND (KodPrac <> 1) AND (KodPrac <> 2) AND (KodPrac <> 29) AND (KodPrac <> 31) AND (KodPrac <> 37) AND (KodPrac <> 38) AND "
                pVyluc += " (KodPrac <> 39) AND (KodPrac <> 41) "
            Else
                pVyluc = ""
            End If

            Me.SQLDataDS.V_OperacieOdpis.Clear()

            Dim sql As String

            sql = "SELECT * "
            ' Vyluc repeats the exclusion conditions as a 0/1 column, so a row that the clause
            ' would remove gets 1. With exclusion on, every returned row therefore has Vyluc 0.
            sql += "  ,(case when ( (SUBSTRING(Prikaz, 3, 3) = 'REA') or (SUBSTRING(Prikaz, 3, 3) = 'ZRA')  or (SUBSTRING(Prikaz, 3, 3) = 'ZRJ') or (Prikaz  LIKE 'Réžia%') or (Prikaz  LIKE 'Messer%') or"
            sql += "   (Prikaz  LIKE '%RÉŽIA%') or (KodPrac = 1) or (KodPrac = 2) or (KodPrac = 29) or (KodPrac = 31) or (KodPrac = 37) or (KodPrac = 38) or "
            sql += "  (KodPrac = 39) or (KodPrac = 41)) then 1 else 0 end) as Vyluc  "
            sql += " FROM V_OperacieOdpis  "
            sql += " where 1=1 " & dotaz_v_pd & pVyluc

            Using conn As New SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim pQuery2 As New SqlDataAdapter(sql, conn)
                ' A single space marks the no-date case set above, in which the SQL has no
                ' parameters to bind.
                If dotaz_v_pd <> " " Then
                    pQuery2.SelectCommand.Parameters.AddWithValue("@ddo", ddo)
                    pQuery2.SelectCommand.Parameters.AddWithValue("@dod", dod)
                End If
                pQuery2.Fill(Me.SQLDataDS, "V_OperacieOdpis")
                conn.Close()
            End Using

            gwOdvOper.BestFitColumns()

            ' Shows the value from T_CasAktualizacie for the row with KodAkt 0 next to the grid.
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub gw_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwOdvOper.RowCellStyle
        Dim view As GridView

        Try
            view = CType(sender, GridView)

            ' Tints rows whose Vyluc is 1, but skips the auto-filter row and leaves the focused
            ' row's own highlight in place.
            If (e.RowHandle <> DevExpress.XtraGrid.GridControl.AutoFilterRowHandle) _
                    And view.GetRowCellValue(e.RowHandle, colVyluc) = 1 Then
                If e.RowHandle <> view.FocusedRowHandle Then e.Appearance.BackColor = Color.MistyRose : e.Appearance.ForeColor = Color.Black
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub eVyluc_CheckedChanged(sender As Object, e As EventArgs) Handles eVyluc.CheckedChanged
        filtruj()
    End Sub

    Private Sub eCoJeVyluc_Click(sender As Object, e As EventArgs) Handles eCoJeVyluc.Click
        ' Shows an empty message when exclusion is off, because filtruj then clears pVyluc.
        MsgBox(pVyluc)
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwOdvOper)
    End Sub

    Private Sub btnRokHore_Click(sender As Object, e As EventArgs) Handles btnRokHore.Click
        ' Detaching stops each date assignment from running filtruj on its own. For example,
        ' shifting 1 Jan–31 Jan forward would first set the start to 1 Jan of the next year while
        ' the end is still 31 Jan, so filtruj would show the "OD > DO" message. filtruj then runs
        ' once, after both dates have moved.
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub btnRokDole_Click(sender As Object, e As EventArgs) Handles btnRokDole.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        ' Each date is shifted only if it is set, so an empty editor stays empty.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub
End Class
