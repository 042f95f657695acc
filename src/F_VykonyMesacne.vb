' Loads monthly rows from the V_VykVyrMes_Dopl view into the shared dataset, limited to the year
' picked in vpRok when one is set. Load fills the year list with its change handler detached,
' queries once, then reattaches the handler. After that, picking a year or pressing refresh
' re-runs filtruj. Grid styling, menu, keys and export go through M_XtraGridView.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts

Public Class F_VykonyMesacne

    Private Sub F_VykonyMesacne1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Detached so that selection changes made while RokyRoletka fills vpRok do not run filtruj
        ' before the single explicit call below.
        RemoveHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged
        M_Rozne.RokyRoletka(vpRok, True, True)
        filtruj()
        AddHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged

    End Sub
    Private Sub filtruj()

        Try
            Cursor = Cursors.WaitCursor

            Dim filter As String = ""

            ' An empty year leaves the filter blank, so every year is returned.
            If Not M_Rozne.prazdna(vpRok.EditValue) Then filter = " and Rok = @Rok"


            Dim [SELECT] As String = "SELECT  * "
            [SELECT] += " FROM V_VykVyrMes_Dopl "

            ' The "1=1" lets the optional clause always begin with "and".
            [SELECT] &= " where 1=1 " & filter

            ' Clearing first stops rows of the previous year from mixing with the new result.
            If SQLDataDS.Tables.Contains("V_VykVyrMes_DoplT") Then SQLDataDS.Tables("V_VykVyrMes_DoplT").Clear()

            Using DB As New SqlClient.SqlConnection(My.Settings.ConnString)

                DB.Open()

                Dim sqlDA As New SqlClient.SqlDataAdapter([SELECT], DB)
                ' The parameter is added only when the clause references @Rok.
                If filter <> "" Then sqlDA.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                sqlDA.Fill(SQLDataDS, "V_VykVyrMes_DoplT")
                DB.Close()
            End Using

            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

            VVykVyrMes_DoplBindingSource.DataMember = "V_VykVyrMes_DoplT"

        Catch ex As Exception

            ' The error text starts with this method's name, and Finally restores the cursor
            ' either way.
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)

        Finally
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click

        M_XtraGridView.ExportGridToXls(gwVykonyMes)

    End Sub

    Private Sub vpRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As RowStyleEventArgs) Handles gwVykonyMes.RowStyle

        M_XtraGridView.ZmenaStyluAutoFind(sender, e)

    End Sub

    Private Sub gwPlanVykon_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gwVykonyMes.PopupMenuShowing

        M_XtraGridView.gridview_PopupMenuShowing(sender, e)

    End Sub

    Private Sub grPlanVykon_KeyDown(sender As Object, e As KeyEventArgs) Handles grVykonyMes.KeyDown

        M_XtraGridView.grid_KeyDown(sender, e)

    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub btnPrintGraf_Click(sender As Object, e As EventArgs) Handles btnPrintGraf.Click
        ChartControl1.ShowPrintPreview()
    End Sub
End Class
