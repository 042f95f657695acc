''' <summary>
''' Shows cumulative monthly figures from the V_VykVyrMes_Kumul_Dopl view in a grid, and shows the
''' current month's PercVyk value on an arc gauge. On load the year list is filled, the data is
''' loaded and the gauge is set. filtruj reloads the dataset table, limited to the selected year if
''' one is chosen, and runs again when the year changes or the refresh button is clicked. Grid row
''' styling, the popup menu and key handling are passed to shared helpers.
''' </summary>
Public Class F_VykonyMesacneKum

    Private Sub F_VykonyMesacne1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The year handler is detached while RokyRoletka fills the list, so filling it does not
        ' start a reload before the explicit filtruj call. The handler is attached again at the
        ' end.
        RemoveHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged
        RokyRoletka(vpRok, True, True)
        filtruj()
        ArcScaleComponent1.Value = ZistAktVyk()
        AddHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged
    End Sub

    Private Sub filtruj()
        Try
            Cursor = Cursors.WaitCursor
            Dim sqldat As SqlClient.SqlDataAdapter
            Dim filt_rok As String = ""
            ' With no year selected no filter is added and every year is loaded. The "where 1=1"
            ' lets the optional clause be appended with "and".
            If Not prazdna(vpRok.EditValue) Then filt_rok = " and Rok = @Rok"
            Dim strSQLstring As String = "SELECT  * "
            strSQLstring &= " FROM V_VykVyrMes_Kumul_Dopl "
            strSQLstring &= " where 1=1 " & filt_rok
            ' Clearing the existing table before Fill keeps rows from an earlier load from mixing
            ' with the new result.
            If SQLDataDS.Tables.Contains("V_VykVyrMes_Kumul_DoplT") Then SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Clear()
            Using sqlConn As New SqlClient.SqlConnection(My.Settings.ConnString)
                sqlConn.Open()
                sqldat = New SqlClient.SqlDataAdapter(strSQLstring, sqlConn)
                If filt_rok <> "" Then sqldat.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                sqldat.Fill(SQLDataDS, "V_VykVyrMes_Kumul_DoplT")
                sqlConn.Close()
            End Using
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")
            VVykVyrMes_Kumul_DoplBindingSource.DataMember = "V_VykVyrMes_Kumul_DoplT"
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''detekovanie aktualneho vykonu
    Private Function ZistAktVyk() As Decimal
        Dim rok As Integer = datetime_server.Year
        Dim mes As Integer = datetime_server.Month
        Dim vystup As Decimal = hodn_z_tab_null("V_VykVyrMes_Kumul_Dopl", "PercVyk", "Rok = " & rok & " and Mesiac = " & mes)
        ' If the view has no row for the server's current year and month, the gauge shows 0.
        If Not prazdna(vystup) Then Return vystup Else Return 0
    End Function

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwVykonyMes)
    End Sub

    Private Sub vpRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwVykonyMes.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwPlanVykon_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwVykonyMes.PopupMenuShowing
        gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub grPlanVykon_KeyDown(sender As Object, e As KeyEventArgs) Handles grVykonyMes.KeyDown
        grid_KeyDown(sender, e)
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

End Class
