''' <summary>
''' Loads completed operations from the V_OperacieOdpis view for a date range into a grid, either as
''' detail rows or as summed time and output grouped by a time unit and a source. Every control
''' change funnels into filtruj, which builds the SQL text, refills the dataset table
''' V_OperacieOdpis1, rebinds BS_Tab and then calls PopisText to caption the current filter. The
''' field pomfiltrovat is shared: filtruj writes the optional exclusion clause and eCoJeVyluc
''' displays it. The date handlers are attached only after the first load and are detached while the
''' year buttons shift both dates, so each action runs one query.
''' </summary>
Public Class F_OdvedeneOperacie
    ' The last exclusion clause, shown by eCoJeVyluc.
    Private pomfiltrovat As String = ""

    Private Sub F_OperacieOdvPrac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' eOd comes from M_Rozne.FirstDayOfMonth applied to the server time, and eDo is 31
        ' December of the server's year.
        eOd.DateTime = M_Rozne.FirstDayOfMonth( M_Rozne.datetime_server())
        eDo.DateTime = New DateTime(M_Rozne.datetime_server().Year, 12, 31)
        filtruj()
        ' Attached only after the defaults are set and filtruj has run, so setting the defaults
        ' does not trigger extra queries.
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub
    ''' <summary>
    ''' Builds and runs the query for the current controls, and every handler calls it. On success
    ''' it rebinds the grid and updates the caption and refresh time. On failure the error is shown,
    ''' and in both cases the cursor is restored in Finally.
    ''' </summary>
    Private Sub filtruj()
        Try
            Dim datumur As String, datumOd As String,           datumdo As String, t1 As String, t2 As String, t3 As String, t4 As String, tabulka As String
            Dim data As SqlClient.SqlDataAdapter
            Me.Cursor = Cursors.WaitCursor

            ' Cleared before validation, so an early exit leaves eCoJeVyluc showing an empty
            ' clause.
            pomfiltrovat = ""

            ' Exits silently when exactly one date is empty. When both are empty, no date filter
            ' is applied.
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then Exit Sub
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If
            ' Excludes orders whose characters 3 to 5 are REA, ZRA or ZRJ, orders that start with
            ' Réžia or Messer or contain RÉŽIA, and the listed KodPrac codes. The clause starts
            ' with "and" so it can follow the date conditions.
            If eVyluc.Checked Then
                pomfiltrovat = "and (SUBSTRING(Prikaz, 3, 3) <> 'REA') AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRA')  AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRJ') AND (Prikaz NOT LIKE 'Réžia%') AND (Prikaz NOT LIKE 'Messer%') AND "
                pomfiltrovat = pomfiltrovat + " (Prikaz NOT LIKE '%RÉŽIA%') AND (KodPrac <> 1) AND (KodPrac <> 2) AND (KodPrac <> 29) AND (KodPrac <> 31) AND (KodPrac <> 37) AND (KodPrac <> 38) AND "
                pomfiltrovat = pomfiltrovat + " (KodPrac <> 39) AND (KodPrac <> 41) "
            Else
                pomfiltrovat = ""
            End If

            ' The exclusion clause is appended only in the dated branch, so it is not applied when
            ' both dates are empty.
            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                datumur = " "
            Else
                ' Built from the date parts without zero padding, so 5 March of year Y becomes
                ' "Y/3/5". The value is passed as a string parameter rather than spliced into the
                ' SQL.
                datumOd = eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day
                datumdo = eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day
                datumur = " and Kdy >= @datumOd and Kdy <= @datumdo " & pomfiltrovat & ""
            End If

            t1 = ""
            t2 = ""
            t3 = ""
            t4 = ""
            ' The detail and grouped queries return different columns. The old table is dropped
            ' and the binding and grid columns are cleared so that Fill creates a table with the
            ' new shape.
            If SQLDataDS.Tables.Contains("V_OperacieOdpis1") Then
                SQLDataDS.Tables.Remove("V_OperacieOdpis1")
               
                BS_Tab.DataSource = Nothing
                BS_Tab.DataMember = Nothing
                gwOdvOper.Columns.Clear()
            End If

            If eSkupiny.Checked = False Then

                tabulka = "SELECT kdy as Dátum, prikaz as Príkaz,prac as Pracovník,cas as Čas,mzda as Výkon, pracoviska_nazov as Pracovisko,kdymesiac as Mesiac,kdyrok as Rok ,kdymesiacrok as MesiacRok "
                tabulka = tabulka & " FROM V_OperacieOdpis "
                tabulka = tabulka & " where 1=1 " & datumur
            Else

                ' t3 and t4 are select expressions with display aliases. t1 and t2 are the same
                ' expressions without aliases, for GROUP BY, which in SQL Server does not accept
                ' select aliases.
                If eCasSkup.EditValue = 1 Then ' dni
                    t3 = " kdy as Deň "
                    t1 = " kdy "
                ElseIf eCasSkup.EditValue = 2 Then ' mesiace
                    ' A row from March of year Y is labelled "3/Y". Grouping is on month and year
                    ' together, so the same month in different years stays separate.
                    t3 = " (cast(month(kdy) as nvarchar(10)) + '/' + cast(year(kdy) as nvarchar(10))) as Mesiac "
                    t1 = " month(kdy),year(kdy)"
                ElseIf eCasSkup.EditValue = 3 Then ' roky
                    t3 = " year(kdy) as Rok "
                    t1 = " year(kdy)"
                End If

                If eSkupZdroj.EditValue = 1 Then ' pracovnici
                    t4 = " prac as Pracovník"
                    t2 = " prac"
                ElseIf eSkupZdroj.EditValue = 2 Then ' pracoviska
                    t4 = " Pracoviska_Nazov as Pracovisko"
                    t2 = " Pracoviska_Nazov "
                ElseIf eSkupZdroj.EditValue = 3 Then ' postupy
                    t4 = " ip as Postup"
                    t2 = " ip"
                ElseIf eSkupZdroj.EditValue = 4 Then ' prikazy
                    t4 = " Prikaz as Príkaz "
                    t2 = " Prikaz "
                End If


                ' For months by workplaces this gives the month/year label, then Pracoviska_Nazov
                ' as Pracovisko, then the sums, grouped by month(kdy),year(kdy), Pracoviska_Nazov.
                tabulka = "SELECT " & t3 & ", " & t4 & ", SUM(Cas) as Čas,SUM(mzda) as Výkon"
                tabulka = tabulka & " FROM V_OperacieOdpis  "
                tabulka = tabulka & " where 1=1 " & datumur & " group by " & (t1) & ", " & (t2)

            End If

            Using con As New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                data = New SqlClient.SqlDataAdapter(tabulka, con)
                ' datumOd and datumdo stay Nothing when the date filter is skipped, so the
                ' parameters are added only when the SQL names them.
                If datumOd IsNot Nothing AndAlso datumdo IsNot Nothing Then
                    data.SelectCommand.Parameters.AddWithValue("@datumOd", datumOd)
                    data.SelectCommand.Parameters.AddWithValue("@datumdo", datumdo)
                End If
                data.Fill(SQLDataDS, "V_OperacieOdpis1")
                con.Close()
            End Using

            BS_Tab.DataSource = SQLDataDS
            BS_Tab.DataMember = "V_OperacieOdpis1"

            gwOdvOper.BestFitColumns()
            PopisText()
            ' Reads Kalk from the T_CasAktualizacie row with KodAkt = 0 through the shared helper.
            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

        Catch ex As Exception
            ' Reports the method name together with the full exception text.
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Attached in Load rather than through a Handles clause, so the year buttons can detach it.
    ''' </summary>
    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub
    ''' <summary>
    ''' The grouping selectors are shown only while grouping is on, which matches the branch filtruj
    ''' takes.
    ''' </summary>
    Private Sub eSkupiny_CheckedChanged(sender As Object, e As EventArgs) Handles eSkupiny.CheckedChanged
        If eSkupiny.Checked Then
            eCasSkup.Visible = True
            eSkupZdroj.Visible = True
        Else
            eCasSkup.Visible = False
            eSkupZdroj.Visible = False
        End If

        filtruj()
    End Sub

    Private Sub eCasSkup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eCasSkup.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub eSkupZdroj_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eSkupZdroj.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub
    ''' <summary>
    ''' Writes lPopis from the same control values filtruj used. It is called only after a
    ''' successful refill.
    ''' </summary>
    Private Sub PopisText()
        Try
            Dim zap As String, casfilt As String, pomskup As String, zdrojfilt As String
            zap = "Odvedené operácie "
            casfilt = ""
            pomskup = ""
            zdrojfilt = ""

            ' The period is added to the caption only when both dates are set.
            If Not M_Rozne.prazdna(eOd.EditValue) And Not M_Rozne.prazdna(eDo.EditValue) Then
                casfilt = ", obdobie od: " & eOd.DateTime.ToShortDateString.ToString & " do: " & eDo.DateTime.ToShortDateString.ToString
            End If
            If eSkupiny.Checked Then
                If eCasSkup.EditValue = 1 Then ' dni
                    pomskup = ", po dňoch"
                ElseIf eCasSkup.EditValue = 2 Then ' mesiace
                    pomskup = ", po mesiacoch"
                ElseIf eCasSkup.EditValue = 3 Then ' roky
                    pomskup = ", po rokoch"
                End If

                If eSkupZdroj.EditValue = 1 Then ' pracovnici
                    zdrojfilt = ", po pracovníkoch "
                ElseIf eSkupZdroj.EditValue = 2 Then ' pracoviska
                    zdrojfilt = ", po pracoviskách "
                ElseIf eSkupZdroj.EditValue = 3 Then ' postupy
                    zdrojfilt = ", po postupoch "
                ElseIf eSkupZdroj.EditValue = 4 Then ' prikazy
                    zdrojfilt = ", po príkazoch "
                End If

            End If
            zap = zap & casfilt & pomskup & zdrojfilt
            lPopis.Text = zap
            Exit Sub
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub
    ''' <summary>
    ''' Export, row styling, the context menu and key handling for gwOdvOper are all delegated to
    ''' the shared M_XtraGridView routines.
    ''' </summary>
    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwOdvOper)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwOdvOper.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwFirma_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwOdvOper.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub grOdvOper_KeyDown(sender As Object, e As KeyEventArgs) Handles grOdvOper.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub btnRokHore_Click(sender As Object, e As EventArgs) Handles btnRokHore.Click
        ' Detached so the two date changes cause one query. Otherwise, shifting a 1 Jan to 31 Dec
        ' range up would first put eOd a year past eDo, and filtruj would show the OD > DO
        ' message.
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

        ' Only non-empty dates are shifted, so an empty range stays empty.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub eVyluc_CheckedChanged(sender As Object, e As EventArgs) Handles eVyluc.CheckedChanged
        filtruj()
    End Sub

    Private Sub eCoJeVyluc_Click(sender As Object, e As EventArgs) Handles eCoJeVyluc.Click
        ' Shows the clause from the last filtruj call. It is empty when eVyluc is off.
        MsgBox(pomfiltrovat)
    End Sub

End Class
