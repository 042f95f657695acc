' Loads monthly plan and actual figures for one year from two views, V_PridHodnPlanSkut_Mes and
' V_PridHodnPlanSkut_Mes_Kumul, into named tables of the shared SQLDataDS, then binds them to
' grids and a chart. After each load, the values of months later than the selected month are
' blanked. The form's load fills the year list, defaults to the server year and month 12, and runs
' filtruj1 then filtruj2. Changing the year or month, or clicking BT_obnovit, reruns both methods.
' Grid events are passed to shared helpers.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars

Public Class F_PridHodnPoMesiacoch

    Private eProgBar As BarEditItem
    Private RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar

    Private Sub F_PridHodnPoMesiacoch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The handlers are detached while the year and month are set in code, so those assignments
        ' don't reload the data before the explicit calls below. They are reattached at the end.
        RemoveHandler vpRok.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
        RemoveHandler vpMesiac.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged


        RokyRoletka(Me.vpRok, True, True)

        ' Month 12 as the default means no month is blanked on first display.
        vpRok.EditValue = datetime_server.Year
        vpMesiac.EditValue = 12

        filtruj1()
        filtruj2()

        AddHandler vpRok.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
        AddHandler vpMesiac.SelectedIndexChanged, AddressOf vpRokMes_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Reloads V_PridHodnPlanSkut_MesT and adds PercPridHodn, which is actual divided by plan times
    ''' 100, or null when the plan is zero or null. It then blanks the later months, refreshes the
    ''' captions and the last update time, and binds the grid source and the chart. Any exception
    ''' goes to zobr_chybu, and the Finally block always restores the cursor.
    ''' </summary>
    Private Sub filtruj1()

        Dim da As SqlClient.SqlDataAdapter
        Dim rows() As DataRow

        Try
            Cursor = Cursors.WaitCursor

            Dim podm As String = ""

            ' The year condition and the @Rok parameter depend on the same prazdna test, so the
            ' two checks must stay in step. When no year is chosen, the query loads every year.
            If Not prazdna(vpRok.EditValue) Then podm = " and Rok = @Rok"

            Dim SQLstring As String = "SELECT  *,  "
            SQLstring += " (CASE WHEN (PlanPridHodn <> 0 and PlanPridHodn is not null) "
            SQLstring += " THEN (SkutPridHodn / PlanPridHodn) * 100 end) AS PercPridHodn  "
            SQLstring += " FROM V_PridHodnPlanSkut_Mes "
            SQLstring += " where 1=1 " & podm

            ' vymazat tabulku predtym ako sa naplna
            If SQLDataDS.Tables.Contains("V_PridHodnPlanSkut_MesT") Then SQLDataDS.Tables("V_PridHodnPlanSkut_MesT").Clear()

            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                da = New SqlClient.SqlDataAdapter(SQLstring, conn)
                If Not prazdna(vpRok.EditValue) Then da.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                da.Fill(SQLDataDS, "V_PridHodnPlanSkut_MesT")
                conn.Close()
            End Using

            ' Rows of later months stay in the table, but their measures become DBNull, so the
            ' grid and chart show gaps. For example, month 9 blanks months 10 to 12, and month 12
            ' matches no rows.
            rows = SQLDataDS.Tables("V_PridHodnPlanSkut_MesT").Select("Mesiac > " & vpMesiac.EditValue & " and Mesiac <= 12")

            For Each row As DataRow In rows
                row("SkutMatNakl") = DBNull.Value
                row("SkutVynosy") = DBNull.Value
                row("SkutPridHodn") = DBNull.Value
                row("PlanPridHodn") = DBNull.Value
                row("PercPridHodn") = DBNull.Value
            Next

            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "UctDennik", "KodAkt = 0")

            LayoutControlGroup2.Text = "Pridaná hodnota po mesiacoch, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue
            LayoutControlGroup4.Text = "Graf vývoja pridanej hodnoty po mesiacoch, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue

            ' DataMember is set after the Fill because the first Fill may be what creates this
            ' table in SQLDataDS.
            VPridHodnPlanSkutMesBindingSource.DataMember = "V_PridHodnPlanSkut_MesT"

            ChartControl1.DataSource = VPridHodnPlanSkutMesBindingSource

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Repeats filtruj1 for the cumulative view and its own table. It updates only
    ''' LayoutControlGroup3 and BS_V_PridHodnPlanSkut_Mes_kumul and binds no chart.
    ''' </summary>
    Private Sub filtruj2()

        Dim da As SqlClient.SqlDataAdapter
        Dim rows() As DataRow

        Try
            Cursor = Cursors.WaitCursor

            Dim podm As String = ""

            If Not prazdna(vpRok.EditValue) Then podm = " and Rok = @Rok"

            Dim SQLstring As String = "SELECT  *,  "
            SQLstring += " (CASE WHEN (PlanPridHodn <> 0 and PlanPridHodn is not null) "
            SQLstring += " THEN (SkutPridHodn / PlanPridHodn) * 100 end) AS PercPridHodn  "
            SQLstring += " FROM V_PridHodnPlanSkut_Mes_Kumul "
            SQLstring += " where 1=1 " & podm

            If SQLDataDS.Tables.Contains("V_PridHodnPlanSkut_Mes_KumulT") Then SQLDataDS.Tables("V_PridHodnPlanSkut_Mes_KumulT").Clear()

            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                da = New SqlClient.SqlDataAdapter(SQLstring, conn)
                If Not prazdna(vpRok.EditValue) Then da.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                da.Fill(SQLDataDS, "V_PridHodnPlanSkut_Mes_KumulT")
                conn.Close()
            End Using

            rows = SQLDataDS.Tables("V_PridHodnPlanSkut_Mes_KumulT").Select("Mesiac > " & vpMesiac.EditValue & " and Mesiac <= 12")

            For Each row As DataRow In rows
                row("SkutMatNakl") = DBNull.Value
                row("SkutVynosy") = DBNull.Value
                row("SkutPridHodn") = DBNull.Value
                row("PlanPridHodn") = DBNull.Value
                row("PercPridHodn") = DBNull.Value
            Next

            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "UctDennik", "KodAkt = 0")

            LayoutControlGroup3.Text = "Pridaná hodnota po mesiacoch kumulatív, rok: " & vpRok.EditValue & " , mesiac: " & vpMesiac.EditValue

            BS_V_PridHodnPlanSkut_Mes_kumul.DataMember = "V_PridHodnPlanSkut_Mes_KumulT"
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Both tables are reloaded even when only the month changes, because the month cut-off is
    ''' applied to the filled rows and not to the query.
    ''' </summary>
    Private Sub vpRokMes_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles vpRok.SelectedIndexChanged, vpMesiac.SelectedIndexChanged
        filtruj1()
        filtruj2()
    End Sub

    ''' <summary>
    ''' Both grid views share the row styling, popup menu and key handling below.
    ''' </summary>
    Private Sub ZmenaStyluGW(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwPridHodnMes.RowStyle, GridView1.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub
    Private Sub gwPlanVykon_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwPridHodnMes.PopupMenuShowing, GridView1.PopupMenuShowing
        gridview_PopupMenuShowing(CType(sender, GridView), e)
    End Sub
    Private Sub grPlanVykon_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grPridHodnMes.KeyDown, GridControl1.KeyDown
        grid_KeyDown(CType(sender, DevExpress.XtraGrid.GridControl), e)
    End Sub

    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        filtruj1()
        filtruj2()
    End Sub
    ''' <summary>
    ''' Runs the designer initialization first, then keeps the progress-bar editor and repository
    ''' item it is given in the form's fields.
    ''' </summary>
    Public Sub New(ByRef ep As BarEditItem, ByRef pb As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        eProgBar = ep
        RepositoryItemProgressBar1 = pb
    End Sub
End Class
