''' <summary>
''' Shows a year-by-month grid of planned and actual hours and output, read from the view
''' V_PlanVykonMesPracStlpec_Dopln. On load the year list is filled and the grid headers are set up,
''' then filtruj runs the query and binds the result. filtruj adds a year condition when a year is
''' picked, fills a named table in SQLDataDS, and points the binding source at it. The year change
''' handler is detached while loading, so the only load at that point is the explicit filtruj call,
''' and is reattached afterwards. From then on a year change or the refresh button reloads the grid,
''' and the other handlers pass export, row styling, popup menu and key handling to shared helpers.
''' </summary>
Public Class F_VykonyPoPracMes


    Private Sub F_VykonyVyroby_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Without this, filling the year list in the next call could raise
            ' SelectedIndexChanged and run filtruj before the captions below are set. The handler
            ' is added back only after the first filtruj call.
            RemoveHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged
            M_Rozne.RokyRoletka(vpRok, True, True)
            ' Headers are 50 px tall with word wrap, so the vbLf in each caption shows as two
            ' lines. Auto width is off, so the 48 month columns keep their own widths and the grid
            ' scrolls sideways instead of squeezing them.
            gwPlanVykon.ColumnPanelRowHeight = 50
            gwPlanVykon.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            gwPlanVykon.OptionsView.ColumnAutoWidth = False
            ' The captions come in four groups of twelve columns: planned hours, actual hours,
            ' planned output and actual output. Each caption is the month abbreviation, a line
            ' feed, then the measure. Columns are looked up by field name, so a name that isn't in
            ' the grid throws, and the catch skips the later captions and the first load.
            gwPlanVykon.Columns("PlanMes01").Caption = "Jan" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes02").Caption = "Feb" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes03").Caption = "Mar" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes04").Caption = "Apr" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes05").Caption = "Máj" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes06").Caption = "Jún" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes07").Caption = "Júl" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes08").Caption = "Aug" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes09").Caption = "Sep" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes10").Caption = "Okt" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes11").Caption = "Nov" & vbLf & "Plán hod."
            gwPlanVykon.Columns("PlanMes12").Caption = "Dec" & vbLf & "Plán hod."
            gwPlanVykon.Columns("SkutHod01").Caption = "Jan" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod02").Caption = "Feb" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod03").Caption = "Mar" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod04").Caption = "Apr" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod05").Caption = "Máj" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod06").Caption = "Jún" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod07").Caption = "Júl" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod08").Caption = "Aug" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod09").Caption = "Sep" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod10").Caption = "Okt" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod11").Caption = "Nov" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("SkutHod12").Caption = "Dec" & vbLf & "Skut. hod."
            gwPlanVykon.Columns("VykonPlan01").Caption = "Jan" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan02").Caption = "Feb" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan03").Caption = "Mar" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan04").Caption = "Apr" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan05").Caption = "Máj" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan06").Caption = "Jún" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan07").Caption = "Júl" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan08").Caption = "Aug" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan09").Caption = "Sep" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan10").Caption = "Okt" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan11").Caption = "Nov" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonPlan12").Caption = "Dec" & vbLf & "Plán výkon"
            gwPlanVykon.Columns("VykonSkut01").Caption = "Jan" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut02").Caption = "Feb" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut03").Caption = "Mar" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut04").Caption = "Apr" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut05").Caption = "Máj" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut06").Caption = "Jún" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut07").Caption = "Júl" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut08").Caption = "Aug" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut09").Caption = "Sep" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut10").Caption = "Okt" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut11").Caption = "Nov" & vbLf & "Skut. výkon"
            gwPlanVykon.Columns("VykonSkut12").Caption = "Dec" & vbLf & "Skut. výkon"
            filtruj()
            AddHandler vpRok.SelectedIndexChanged, AddressOf vpRok_SelectedIndexChanged
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim VybrRok, Prikaz As String

            VybrRok = ""
            ' Any year value adds a parameterised condition, and no value returns every year in
            ' the view.
            If Not prazdna(vpRok.EditValue) Then
                VybrRok = " and Rok = @Rok"
            End If

            Prikaz = "SELECT  *, "
            ' Each total adds the twelve monthly columns in SQL. For example, 160 planned hours in
            ' every month gives PlanHodSpolu = 1920. By SQL rules, a single NULL month makes the
            ' whole total NULL.
            Prikaz = Prikaz & "(PlanMes01+PlanMes02+PlanMes03+PlanMes04+PlanMes05+PlanMes06" & _
                            "+PlanMes07+PlanMes08+PlanMes09+PlanMes10+PlanMes11+PlanMes12) as PlanHodSpolu,"
            Prikaz = Prikaz & "(SkutHod01+SkutHod02+SkutHod03+SkutHod04+SkutHod05+SkutHod06+SkutHod07+SkutHod08+SkutHod09+SkutHod10+SkutHod11+SkutHod12) as SkutHodSpolu, "
            Prikaz = Prikaz & "(VykonPlan01+VykonPlan02+VykonPlan03+VykonPlan04+VykonPlan05+VykonPlan06" & _
                              "+VykonPlan07+VykonPlan08+VykonPlan09+VykonPlan10+VykonPlan11+VykonPlan12) as VykPlanSpolu, "
            Prikaz = Prikaz & "(VykonSkut01+VykonSkut02+VykonSkut03+VykonSkut04+VykonSkut05+VykonSkut06+VykonSkut07+VykonSkut08+VykonSkut09+VykonSkut10+VykonSkut11+VykonSkut12) as VykSkutSpolu "
            Prikaz = Prikaz & " FROM V_PlanVykonMesPracStlpec_Dopln "
            ' The "1=1" base lets the optional condition always begin with "and".
            Prikaz = Prikaz & " where 1=1 " & VybrRok
            ' The target table is emptied before Fill, because Fill adds rows to an existing table
            ' that has no key, and reloads would otherwise pile up duplicates. On the first call
            ' the table doesn't exist yet, and Fill creates it.
            If SQLDataDS.Tables.Contains("V_PlanVykonMesPracStlpec_DoplnT") Then
                SQLDataDS.Tables("V_PlanVykonMesPracStlpec_DoplnT").Clear()
            End If
            ' This clears the typed table. Fill writes to the separate "...T" table, not to this
            ' one.
            SQLDataDS.V_PlanVykonMesPracStlpec_Dopln.Clear()

            Using cn = New SqlClient.SqlConnection(My.Settings.ConnString)
                cn.Open()
                Dim sheetData = New SqlClient.SqlDataAdapter(Prikaz, cn)
                ' This check matches the one that built the clause, so @Rok is supplied exactly
                ' when the SQL refers to it.
                If Not prazdna(vpRok.EditValue) Then
                    sheetData.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                End If
                sheetData.Fill(SQLDataDS, "V_PlanVykonMesPracStlpec_DoplnT")
                cn.Close()
            End Using
            ' Shows the Kalk value of the T_CasAktualizacie row with KodAkt = 0, read by
            ' hodn_z_tab_null.
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")
            ' The binding source is pointed at the table only after Fill, because the table may
            ' not exist until the first fill has run.
            VPlanVykonMesPracStlpec_DoplnBindingSource.DataMember = "V_PlanVykonMesPracStlpec_DoplnT"
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' The cursor is reset in Finally, so it returns to normal after both a successful load
            ' and a load that fails.
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Reloads with whatever year is currently selected.
    ''' </summary>
    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwPlanVykon)
    End Sub

    ''' <summary>
    ''' Attached again at the end of loading. Every later year change runs the query again.
    ''' </summary>
    Private Sub vpRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged
        filtruj()
    End Sub

    ''' <summary>
    ''' Row colouring is left entirely to the shared ZmenaStyluAutoFind.
    ''' </summary>
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwPlanVykon.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    ''' <summary>
    ''' The sender is cast to GridView, which holds because only gwPlanVykon is wired to this
    ''' handler.
    ''' </summary>
    Private Sub gwPlanVykon_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwPlanVykon.PopupMenuShowing
        gridview_PopupMenuShowing(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
    End Sub

    ''' <summary>
    ''' Keys pressed on the grid control go to the shared grid_KeyDown.
    ''' </summary>
    Private Sub grPlanVykon_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grPlanVykon.KeyDown
        grid_KeyDown(CType(sender, DevExpress.XtraGrid.GridControl), e)
    End Sub

    ''' <summary>
    ''' This only shows the rule text. The query in filtruj doesn't apply it.
    ''' </summary>
    Private Sub eCoJeVyluc_Click(sender As System.Object, e As System.EventArgs) Handles eCoJeVyluc.Click
        ' The exclusion rule of "Vylúčiť réžie ...", as F_VykonyPoOperPoSprac applies it.
        MsgBox("and (SUBSTRING(Prikaz, 3, 3) <> 'REA') AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRA')  AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRJ') AND (Prikaz NOT LIKE 'Réžia%') AND (Prikaz NOT LIKE 'Messer%') AND " &
               " (Prikaz NOT LIKE '%RÉŽIA%') AND (KodPrac <> 1) AND (KodPrac <> 2) AND (KodPrac <> 29) AND (KodPrac <> 31) AND (KodPrac <> 37) AND (KodPrac <> 38) AND " &
               " (KodPrac <> 39) AND (KodPrac <> 41) ")
    End Sub
End Class
