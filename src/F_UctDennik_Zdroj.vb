''' <summary>
''' Loads rows of the V_UctDennik view into the grid and reloads them whenever the date range, the
''' eMedziSpol checkbox or the refresh button changes. All loading goes through filtruj, which
''' builds the WHERE clause, refills SQLDataDS and rebinds VUctDennikBindingSource. The date-change
''' handlers are attached only after the first load. The year buttons detach them while shifting
''' both dates, so the range reloads once instead of once per edited field. Grid export, popup menu,
''' row style and key handling are passed to M_XtraGridView.
''' </summary>
Public Class F_UctDennik_Zdroj

    Private Sub F_UctDennik_Zdroj_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the server's current month to 31 December
        ' of the server's current year.
        eOd.DateTime = M_Rozne.FirstDayOfMonth(M_Rozne.datetime_server())
        eDo.DateTime = New DateTime(M_Rozne.datetime_server().Year, 12, 31)

        filtruj()

        ' Attached only after the first filtruj, so setting the default dates above does not fire
        ' extra reloads.
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub

    Private Sub filtruj()

        Try
            Cursor = Cursors.WaitCursor

            Dim FiltrovanieSp = ""

            ' VB's And binds tighter than Or, so this exits when exactly one date is set. The grid
            ' then keeps its previous rows, and Finally still resets the cursor.
            If eOd.EditValue = Nothing And eDo.EditValue <> Nothing Or eOd.EditValue <> Nothing And eDo.EditValue = Nothing Then
                Exit Sub
            End If

            ' A reversed range only shows the message and leaves the grid as it was.
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If

            Dim Filtrovanie As String
            Dim Dat1 As Object = Nothing
            Dim Dat2 As Object = Nothing
            ' Both dates empty means no date condition, so every row of the view is loaded.
            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                Filtrovanie = " "
            Else
                Dat1 = eOd.DateTime.Date
                ' Moves the end to the start of the day after Do, compared with "<", so entries with a
                ' time part on that day are still included, e.g. Do 31.12. gives < 1.1. 00:00:00.
                Dat2 = eDo.DateTime.Date.AddDays(1)
                Filtrovanie = " and Datum >= @Dat1 and Datum < @Dat2"
            End If
            ' When unchecked, only rows with MedziSpol = 0 are loaded.
            If eMedziSpol.Checked = False Then
                FiltrovanieSp = "  and MedziSpol = 0 "
            End If

            ' Fill adds to rows already in the table, so clearing first keeps rows from the
            ' previous filter out of the result.
            SQLDataDS.V_UctDennik.Clear()

            ' "where 1=1" lets each optional condition start with "and". Only fixed text is joined
            ' in, and the dates go in as parameters.
            Dim cmd = "select * from V_UctDennik where 1=1 " & Filtrovanie & FiltrovanieSp
            Using POSP = New SqlClient.SqlConnection(My.Settings.ConnString)
                POSP.Open()
                Dim V_UctDennikTableAdaptercomp As New SqlClient.SqlDataAdapter(cmd, POSP)
                ' Parameters are added only when the date condition exists, because otherwise the
                ' query names neither of them.
                If Dat1 IsNot Nothing Then
                    V_UctDennikTableAdaptercomp.SelectCommand.Parameters.AddWithValue("@Dat1", Dat1)
                    V_UctDennikTableAdaptercomp.SelectCommand.Parameters.AddWithValue("@Dat2", Dat2)
                End If
                V_UctDennikTableAdaptercomp.Fill(SQLDataDS, "V_UctDennik")
                POSP.Close()
            End Using

            VUctDennikBindingSource.DataSource = SQLDataDS
            VUctDennikBindingSource.DataMember = "V_UctDennik"

            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "UctDennik", "KodAkt = 0")
            ' The label shows the range as entered, even when both dates are empty.
            lPopis.Text = "Účtovný denník za obdobie: " & eOd.EditValue & " - " & eDo.EditValue

        Catch ex As Exception
            ' Errors are shown with the method name and the full exception text instead of being
            ' raised to the caller.
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwUctDennik)
    End Sub

    Private Sub gwUctDennik_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwUctDennik.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwUctDennik.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl_KeyDown(sender As Object, e As KeyEventArgs) Handles grUctDennik.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub eMedziSpol_CheckedChanged(sender As Object, e As EventArgs) Handles eMedziSpol.CheckedChanged
        filtruj()
    End Sub

    Private Sub btnRokHore_Click(sender As Object, e As EventArgs) Handles btnRokHore.Click

        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        ' Both ends move by one year with day and month kept, e.g. 1.3.2024–31.12.2024 becomes
        ' 1.3.2025–31.12.2025.
        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)

        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub btnRokDole_Click(sender As Object, e As EventArgs) Handles btnRokDole.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        ' Each date moves only if it is set, so an empty field stays empty and the partial-range
        ' check in filtruj still applies.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)

        filtruj()

        ' Reattached after the single reload, so later manual date edits refilter again.
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub
End Class
