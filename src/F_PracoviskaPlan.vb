''' <summary>
''' Shows the yearly plan rows of T_Pracoviska_Plan_Rocny in the grid gwPlanPrac, which is bound
''' through BS_PracPlan to the shared dataset SQLDataDS, and writes edits back through the table
''' adapter. On load the form fills the year dropdown, loads T_Pracoviska into SQLDataDS and then
''' loads the plan rows for the chosen year. uloz saves changes; it runs after every committed grid
''' row and from the save button. One button adds a zero-filled plan row, saved at once, for each
''' T_Pracoviska record that has no row for the selected year. Another button, after a dialog
''' confirms, fills the twelve monthly values of the selected rows as a coefficient times the
''' average hours.
''' </summary>
Public Class F_PracoviskaPlan
    Private Sub F_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'nastavenia riadenia

            Me.T_Pracoviska_Plan_RocnyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            ' Sets a taller column header panel with word wrap, so long header captions wrap onto
            ' several lines instead of being cut off.
            gwPlanPrac.ColumnPanelRowHeight = 50
            gwPlanPrac.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

            ' vpRok must be filled before filtruj runs, because filtruj reads vpRok.EditValue to
            ' decide whether to filter by year.
            M_Rozne.RokyRoletka(vpRok, True, True)
            PracoviskaZdroj()
            filtruj()

            ' The lookup columns are set up only after PracoviskaZdroj has filled T_Pracoviska
            ' into SQLDataDS. The same helper serves both columns and differs only in its last
            ' argument.
            M_Roletky.ciGridLookUpNazovPracoviska(Me.SQLDataDS, Me.ciNazovPracoviska, 1)
            M_Roletky.ciGridLookUpNazovPracoviska(Me.SQLDataDS, Me.ciCisloPrac, 2)
        Catch ex As Exception
            ' Any failure during load is shown with the method name and the full exception text.
            ' The form still opens, possibly with empty data.
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the plan rows from the database into SQLDataDS and rebinds BS_PracPlan. With no year
    ''' selected, every row is loaded, ordered by KodPrac.
    ''' </summary>
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim select_prikaz As String
            Dim select_filter As String = ""
            Dim da As SqlClient.SqlDataAdapter

            ' The fixed "where 1=1" lets this optional clause always start with " and". With a
            ' year selected, the query becomes "... where 1=1 and Rok = @Rok order by KodPrac".
            If Not M_Rozne.prazdna(vpRok.EditValue) Then select_filter = " and Rok = @Rok"


            select_prikaz = "SELECT  * "
            select_prikaz = select_prikaz & " FROM T_Pracoviska_Plan_Rocny "
            select_prikaz = select_prikaz & " where 1=1 " & select_filter & " order by KodPrac"

            ' Clearing first stops Fill from mixing in rows from the previously shown year. Any
            ' unsaved changes in this table are dropped here.
            Me.SQLDataDS.T_Pracoviska_Plan_Rocny.Clear()

            Using TheCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                TheCon.Open()
                da = New SqlClient.SqlDataAdapter(select_prikaz, TheCon)
                ' The parameter is added only when the clause containing @Rok was added, so the
                ' query and its parameters always match.
                If select_filter <> "" Then da.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                da.Fill(Me.SQLDataDS, "T_Pracoviska_Plan_Rocny")
                TheCon.Close()
            End Using
            ' Rebinding after every reload points the grid at the freshly filled table.
            Me.BS_PracPlan.DataSource = Me.SQLDataDS
            Me.BS_PracPlan.DataMember = "T_Pracoviska_Plan_Rocny"

        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnUlozit_Click(sender As Object, e As EventArgs) Handles btnUlozit.Click
        Try
            uloz()
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            ' Connection pools are emptied after every save attempt, whether it succeeded or not.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    ''' <summary>
    ''' Saves as soon as the grid commits a row, so edits reach the database without the save
    ''' button.
    ''' </summary>
    Private Sub gwPracPlan_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gwPlanPrac.RowUpdated
        uloz()
    End Sub

    ''' <summary>
    ''' Returns 1 on success and -1 after showing the error. Validate commits the active editor,
    ''' EndEdit pushes the pending binding-source edit into its DataRow, and Update writes the
    ''' dataset's changed rows through the table adapter.
    ''' </summary>
    Public Function uloz() As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Validate()
            BS_PracPlan.EndEdit()
            Me.T_Pracoviska_Plan_RocnyTableAdapter.Update(Me.SQLDataDS)

            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
            Return -1
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Needs a selected year. It reads all T_Pracoviska records into a separate dataset and adds a
    ''' plan row only for those with no matching row among the plan rows already loaded.
    ''' </summary>
    Private Sub btnVytvAktPlan_Click(sender As Object, e As EventArgs) Handles btnVytvAktPlan.Click
        Dim da As SqlClient.SqlDataAdapter

        Try
            Dim dsRef = New SQLDataDS

            If M_Rozne.prazdna(vpRok.EditValue) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Vyberte rok.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            dsRef.T_Pracoviska.Clear()
            Using TheCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                TheCon.Open()
                da = New SqlClient.SqlDataAdapter("select * from T_pracoviska", TheCon)
                da.Fill(dsRef, "T_Pracoviska")
                TheCon.Close()
            End Using

            For Each itemRef In dsRef.T_Pracoviska.Rows
                ' Builds the filter as text from the record's KodPrac and the selected year, for
                ' example "KodPrac=5 and Rok = " followed by the year. It searches only the rows
                ' that filtruj loaded into memory.
                Dim pathData() As Data.DataRow = Me.SQLDataDS.Tables("T_Pracoviska_Plan_Rocny").Select("KodPrac=" & itemRef("KodPrac") & " and Rok = " & vpRok.EditValue)

                If pathData.Count = 0 Then
                    'vytvoz plan
                    gwPlanPrac.AddNewRow()
                    ' AddNewRow leaves the new row focused, so these calls fill that row. Every
                    ' plan value starts at 0.
                    gwPlanPrac.SetFocusedRowCellValue(Me.colKodPrac, itemRef("KodPrac"))
                    gwPlanPrac.SetFocusedRowCellValue(Me.colRok, vpRok.EditValue)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colSadzba, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes01, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes02, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes03, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes04, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes05, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes06, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes07, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes08, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes09, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes10, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes11, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPlanMes12, 0)
                    gwPlanPrac.SetFocusedRowCellValue(Me.colPriemPlanHodin, 0)

                    ' Each new row is committed and saved before the next record is checked. A
                    ' later Select in the same loop therefore sees it, and a failure stops the
                    ' loop with earlier rows already saved.
                    BS_PracPlan.EndEdit()
                    Me.T_Pracoviska_Plan_RocnyTableAdapter.Update(Me.SQLDataDS)

                End If
            Next
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads one coefficient for each month from T_KoefZavOdPriemVykonov and stops with a message
    ''' if any is empty. For each selected row with a non-empty average, month n is set to
    ''' coefficient n times the average: an average of 160 with a month-1 coefficient of 0.9 gives
    ''' 144 in PlanMes01. This method does not save the changes itself.
    ''' </summary>
    Public Sub VypPlanHod()
        Try

            Me.Cursor = Cursors.WaitCursor

            Dim koef1 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=1")
            Dim koef2 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=2")
            Dim koef3 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=3")
            Dim koef4 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=4")
            Dim koef5 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=5")
            Dim koef6 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=6")
            Dim koef7 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=7")
            Dim koef8 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=8")
            Dim koef9 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=9")
            Dim koef10 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=10")
            Dim koef11 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=11")
            Dim koef12 = M_Rozne.hodn_z_tab_null("T_KoefZavOdPriemVykonov", "Koeficient", "Mesiac=12")

            ' Or does not short-circuit, so all twelve values are checked. A single empty value
            ' blocks the whole calculation.
            If M_Rozne.prazdna(koef1) Or M_Rozne.prazdna(koef2) Or M_Rozne.prazdna(koef3) Or M_Rozne.prazdna(koef4) Or
                M_Rozne.prazdna(koef5) Or M_Rozne.prazdna(koef6) Or M_Rozne.prazdna(koef7) Or M_Rozne.prazdna(koef8) Or
                M_Rozne.prazdna(koef9) Or M_Rozne.prazdna(koef10) Or M_Rozne.prazdna(koef11) Or M_Rozne.prazdna(koef12) Then

                DevExpress.XtraEditors.XtraMessageBox.Show("Niektorý koeficient nie je zadaný. Zadajte.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If

            ' GetSelectedRows returns grid row handles. With no selection, the loop does nothing
            ' and no value changes.
            Dim s = gwPlanPrac.GetSelectedRows()

            For i As Integer = 0 To s.Length - 1
                Dim index As Integer = s(i)
                Dim priemVyk = gwPlanPrac.GetRowCellValue(index, Me.colPriemPlanHodin)

                ' Rows without an average keep their current monthly values.
                If Not M_Rozne.prazdna(priemVyk) Then
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes01, (koef1 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes02, (koef2 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes03, (koef3 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes04, (koef4 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes05, (koef5 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes06, (koef6 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes07, (koef7 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes08, (koef8 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes09, (koef9 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes10, (koef10 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes11, (koef11 * priemVyk))
                    gwPlanPrac.SetRowCellValue(index, Me.colPlanMes12, (koef12 * priemVyk))
                End If

            Next

        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads T_Pracoviska, ordered by CisloPracKalk, into SQLDataDS for the lookup columns. It runs
    ''' once, from the load handler.
    ''' </summary>
    Private Sub PracoviskaZdroj()
        Try
            Using TheCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                TheCon.Open()
                Dim da = New SqlClient.SqlDataAdapter("select * from T_pracoviska order by CisloPracKalk", TheCon)
                da.Fill(Me.SQLDataDS, "T_Pracoviska")
                TheCon.Close()
            End Using
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The calculation runs only when the dialog's PrevedVyp property equals 1 after it closes. Any
    ''' other value leaves the grid unchanged.
    ''' </summary>
    Private Sub btnVypPlanHodinPriem_Click(sender As Object, e As EventArgs) Handles btnVypPlanHodinPriem.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim f As New F_VypPlanHodZPriemVyk
            f.Text = "Výpočet plánovaných hodín."
            f.StartPosition = FormStartPosition.CenterParent
            f.ShowDialog()
            If f.PrevedVyp = 1 Then VypPlanHod()
            f = Nothing

        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & ControlChars.NewLine & ControlChars.NewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Changing the year reloads the grid for that year through the same path as the refresh
    ''' button.
    ''' </summary>
    Private Sub vpRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()

    End Sub

    ''' <summary>
    ''' Exporting is handled by the shared helper for the grid view.
    ''' </summary>
    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwPlanPrac)
    End Sub

    ''' <summary>
    ''' Row styling, the context menu and key handling are all passed on to shared helpers in
    ''' M_XtraGridView.
    ''' </summary>
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwPlanPrac.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwPlanPrac_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwPlanPrac.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub grPlanPrac_KeyDown(sender As Object, e As KeyEventArgs) Handles grPlanPrac.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub
End Class
