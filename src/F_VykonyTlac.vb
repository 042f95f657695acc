''' <summary>
''' Shows monthly production output for a chosen year and month in two grids and their charts, a
''' percentage gauge and a printable report. One table is fed from a monthly view and one from a
''' cumulative view. Form_Load fills the year list, sets the server's current year and month, loads
''' both tables, and only then attaches the selection handler. From then on, changing the year or
''' month, or pressing refresh, reloads both tables through filtruj1 and filtruj2. The gauge and the
''' report read the selected month's percentage from the cumulative table, so filtruj2 must have
''' filled it first.
''' </summary>
Public Class F_VykonyTlac

    '--------------------------------------------------------------------------------
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        'natiahni data tabuliek z roziel
        RemoveHandler vpRok.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
        RemoveHandler vpMesiac.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
        M_Rozne.RokyRoletka(vpRok, True, True)
        ' Defaults come from the server's date, not the local clock.
        vpRok.EditValue = M_Rozne.datetime_server.Year
        vpMesiac.EditValue = M_Rozne.datetime_server.Month
        filtruj1()
        filtruj2()
        AddHandler vpRok.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
        AddHandler vpMesiac.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub filtruj1()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sw_where As String = ""
            ' The year condition and its @Rok parameter are added only when a year is selected;
            ' otherwise the view is read for all years.
            If M_Rozne.prazdna(vpRok.EditValue) = False Then
                sw_where &= " and Rok = @Rok"
            End If

            Dim sn_select As String
            sn_select = "SELECT  * "
            sn_select &= " FROM V_VykVyrMes_Dopl "
            sn_select &= " where 1=1 " & sw_where

            ' Fill adds rows to an existing table, so the previous year's rows are removed first
            ' to avoid mixing them with the new result.
            If Me.SQLDataDS.Tables.Contains("V_VykVyrMes_DoplT") Then
                Me.SQLDataDS.Tables("V_VykVyrMes_DoplT").Clear()
            End If
            Using SQLConnexion As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLConnexion.Open()
                Dim SQLCommand As New SqlClient.SqlDataAdapter(sn_select, SQLConnexion)
                If sw_where <> "" Then
                    SQLCommand.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                End If
                SQLCommand.Fill(Me.SQLDataDS, "V_VykVyrMes_DoplT")
                SQLConnexion.Close()
            End Using
            ' Actual values for months after the selected one are blanked in memory only, so grid
            ' and chart show plan alone for future months. For month 5 the expression is "Mesiac >
            ' 5 and Mesiac <= 12", clearing months 6 to 12.
            Dim rdd() As System.Data.DataRow = Me.SQLDataDS.Tables("V_VykVyrMes_DoplT").Select("Mesiac > " & vpMesiac.EditValue & " and Mesiac <= 12")
            For Each rd As System.Data.DataRow In rdd
                rd.Item("SkutHod") = DBNull.Value
                rd.Item("SkutVyk") = DBNull.Value
                rd.Item("PercVyk") = DBNull.Value
            Next

            ' The last-update time is read from T_CasAktualizacie, the row with KodAkt 0.
            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")
            LayoutControlGroup2.Text = "Výkony výroby mesačné, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue
            LayoutControlGroup4.Text = "Graf vývoja výroby mesačné, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue
            ' The binding source is pointed at the table after it is filled and trimmed, so bound
            ' controls show the adjusted rows.
            VVykVyrMes_DoplBindingSource.DataMember = "V_VykVyrMes_DoplT"
        Catch ex As Exception
            ' Errors are shown with the method name, and the form keeps whatever data was loaded
            ' before the failure.
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub filtruj2()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sw_where As String = ""
            If M_Rozne.prazdna(vpRok.EditValue) = False Then
                sw_where &= " and Rok = @Rok"
            End If

            Dim sn_select As String
            sn_select = "SELECT  * "
            ' Same steps as filtruj1, but against the cumulative view and its own table.
            sn_select &= " FROM V_VykVyrMes_Kumul_Dopl "
            sn_select &= " where 1=1 " & sw_where

            If Me.SQLDataDS.Tables.Contains("V_VykVyrMes_Kumul_DoplT") Then
                Me.SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Clear()
            End If
            Using SQLConnexion As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLConnexion.Open()
                Dim SQLCommand As New SqlClient.SqlDataAdapter(sn_select, SQLConnexion)
                If sw_where <> "" Then
                    SQLCommand.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                End If
                SQLCommand.Fill(Me.SQLDataDS, "V_VykVyrMes_Kumul_DoplT")
                SQLConnexion.Close()
            End Using
            ' Later months are blanked here too, so cumulative totals stop at the selected month.
            Dim rdd() As System.Data.DataRow = Me.SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Select("Mesiac > " & vpMesiac.EditValue & " and Mesiac <= 12")
            For Each rd As System.Data.DataRow In rdd
                rd.Item("SkutHod") = DBNull.Value
                rd.Item("SkutVyk") = DBNull.Value
                rd.Item("PercVyk") = DBNull.Value
            Next
            Dim hodnota As Decimal = 0
            ' The gauge takes PercVyk from the selected month's cumulative row; when that month
            ' has no row, it shows 0.
            Dim rdd2() As System.Data.DataRow = Me.SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Select("Mesiac = " & vpMesiac.EditValue)
            If rdd2.Count = 0 Then
                ArcScaleComponent1.Value = 0
            Else
                ArcScaleComponent1.Value = rdd2(0).Item("PercVyk")
            End If

            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")
            ' The group captions repeat the chosen year and month so the displayed period is
            ' visible.
            LayoutControlGroup3.Text = "Výkony výroby mesačné kumulované, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue
            LayoutControlGroup5.Text = "Skutočný výkon / Plánovaný výkon v %, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue
            VVykVyrMes_Kumul_DoplBindingSource.DataMember = "V_VykVyrMes_Kumul_DoplT"
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub vpRokMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged, vpMesiac.SelectedIndexChanged
        ' Either selection change reloads both tables, because both depend on year and month.
        filtruj1()
        filtruj2()
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwVykonyMes.RowStyle, GridView1.RowStyle
        ' Row styling for both grids is delegated to a shared helper.
        ObdeBex.M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub gwPlanVykon_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwVykonyMes.PopupMenuShowing, GridView1.PopupMenuShowing
        ' The context menu of both grids uses the same shared handler.
        ObdeBex.M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub grPlanVykon_KeyDown(sender As Object, e As KeyEventArgs) Handles grVykonyMes.KeyDown, GridControl1.KeyDown
        ' Keyboard handling for both grid controls goes to one shared routine.
        ObdeBex.M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        ' Refresh reruns both loaders with the current selection, picking up new data in the
        ' views.
        filtruj1()
        filtruj2()
    End Sub

    '--------------------------------------------------------------------------------
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report receives the selected year and month and loads its own data from them.
            Dim rep As New R_VykonyTlac
            rep.rok = vpRok.EditValue
            rep.mesiac = vpMesiac.EditValue

            Dim hodn_PercVyk As Decimal = 0
            ' PercVyk is taken from the cumulative table already in memory, the same lookup as the
            ' gauge, so it reflects the last load rather than a fresh query.
            Dim rdd2() As System.Data.DataRow = Me.SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Select("Mesiac = " & vpMesiac.EditValue)
            If rdd2.Count = 0 Then
                rep.PercVyk = 0
            Else
                rep.PercVyk = rdd2(0).Item("PercVyk")
            End If
            ' The report opens in a print-preview window through the reporting library's print
            ' tool.
            Dim prep = New DevExpress.XtraReports.UI.ReportPrintTool(rep)
            prep.ShowPreview()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnVykPoOper_Click(sender As Object, e As EventArgs) Handles btnVykPoOper.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Each click creates and shows a new, separate window for output by operation.
            Dim fr As New F_VykonyPoOperPoSprac
            fr.StartPosition = FormStartPosition.CenterParent
            fr.Text = "Výkony po operáciách, po spracovaní"
            fr.Show()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
