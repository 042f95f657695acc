''' <summary>
''' Loads the rows of V_Operacie into SQLDataDS and binds them to BS_Operacie. When both dates are
''' set, it keeps only operations that have a T_OperacieOdpis record matching on Prikaz, Ip and Co
''' and dated in the range. The Load handler sets the range from the first day of the server's
''' current month to 31 December, runs filtruj, and only then attaches the date change handlers. The
''' year buttons take those handlers off, shift the dates, reload once and put the handlers back.
''' </summary>
Public Class F_OperacieKalk

    Private Sub F_Operacie_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            eOd.DateTime = FirstDayOfMonth(datetime_server)
            ' The last day of the year is built from its parts, so it does not depend on the current culture.
            eDo.DateTime = New DateTime(datetime_server.Year, 12, 31)
            Call filtruj()
            ' The handlers are attached after the dates are set, so setting the initial dates does
            ' not run filtruj again.
            AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
            AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub filtruj()
        Dim da As SqlClient.SqlDataAdapter
        Dim str_filter As String
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim str As String = "SELECT  * "
            str += " FROM V_Operacie "
            ' The dates are those on which the operation was done (T_OperacieOdpis.Kdy), as the date
            ' fields' tooltips say; the whole last day counts.
            If eOd.EditValue IsNot Nothing AndAlso eDo.EditValue IsNot Nothing Then
                ' If either date is empty, str_filter stays Nothing and all rows of V_Operacie are
                ' loaded.
                str_filter = " and exists (select * from T_OperacieOdpis od where od.Prikaz = V_Operacie.Prikaz and od.Ip = V_Operacie.ip and od.Co = V_Operacie.Co and od.Kdy >= @od and od.Kdy < @do) "
            End If

            str += " where 1=1 " & str_filter

            ' The table is cleared first, so a reload does not add the new rows to the ones
            ' already loaded.
            Me.SQLDataDS.V_Operacie.Clear()
            Using objSqlConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                objSqlConnection.Open()
                da = New SqlClient.SqlDataAdapter(str, objSqlConnection)
                ' In VB a Nothing string equals "", so the parameters are added only when the
                ' exists clause is in the query.
                If str_filter <> "" Then
                    da.SelectCommand.Parameters.AddWithValue("@od", eOd.DateTime.Date)
                    ' The upper bound is the day after eDo with a strict less-than: eDo 31 Dec
                    ' gives Kdy < 1 Jan of the next year.
                    da.SelectCommand.Parameters.AddWithValue("@do", eDo.DateTime.Date.AddDays(1))
                End If
                da.Fill(SQLDataDS, "V_Operacie")
                objSqlConnection.Close()
            End Using
            Me.BS_Operacie.DataSource = Me.SQLDataDS
            Me.BS_Operacie.DataMember = "V_Operacie"

            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRokHore_Click(sender As System.Object, e As System.EventArgs) Handles btnRokHore.Click
        ' Without this, each of the two date assignments would run filtruj, the first one on a
        ' half-shifted range.
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)
        Call filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub btnRokDole_Click(sender As System.Object, e As System.EventArgs) Handles btnRokDole.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        ' Only a date that is set is shifted, so an empty field stays empty and the query stays
        ' unfiltered.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        Call filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    ''' <summary>
    ''' Both date fields share this handler, so any date change reloads the data.
    ''' </summary>
    Private Sub datum_EditValueChanged(sender As System.Object, e As System.EventArgs)
        Call filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        Call filtruj()
    End Sub

    Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
        ExportPivotXls(PivotGridControl1)
    End Sub
End Class
