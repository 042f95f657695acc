''' <summary>
''' The production part and the devices: forms opened from the ribbon as F_Main opens
''' them, over rows written into the base tables that TPV2000_Import fills. Each test keeps to its own
''' years, workplaces and orders, since all tests share one database.
''' </summary>
Public Class ProductionTests

    ' Source operations, summed per month and order for the chosen dates; the exclusion rule shown.
    <Fact>
    Public Sub OdvedeneOperacie_GroupedByMonthAndOrder_SumsHoursAndOutput()
        ' Workplace 9171 is used only here, so every grid row for order J17-A comes from the four
        ' reports below.
        Prac(9171, "Lis J17")
        ' Two March reports: hours 2.5 + 1.5 = 4 and output 100 + 60 = 160. The March row must
        ' show both sums.
        Odpis("J17-A", 9171, #3/5/2013#, 2.5D, 100D)
        Odpis("J17-A", 9171, #3/20/2013#, 1.5D, 60D)
        ' The April report lands in a second month row. With March's 4 hours, the two rows total 4
        ' + 4 = 8 hours.
        Odpis("J17-A", 9171, #4/2/2013#, 4D, 10D)
        ' This report is a year later and outside the chosen range. If it leaked in, the hour
        ' total would be 16 instead of 8.
        Odpis("J17-A", 9171, #4/2/2014#, 8D, 10D)
        ' Everything that touches the form runs inside Ui.Run. The Finally closes the form even
        ' when an assertion fails, so it is not left open for the next test.
        Ui.Run(Sub()
                   ' The screen is opened through the ribbon button picked from the main form, the
                   ' same path a user takes.
                   Dim f = Ui.OpenScreen(Of F_OdvedeneOperacie)(Function(m) m.bntOdpisOper)
                   Try
                       ' The filter values are set inside Ui.Answering, so any message raised
                       ' while the data reload is handled by the helper instead of blocking.
                       Ui.Answering(Sub()
                                        f.eOd.EditValue = #1/1/2013#
                                        f.eDo.EditValue = #12/31/2013#
                                        ' The two grouping choices, together with eSkupiny
                                        ' checked, give one row per month and order, which the
                                        ' assertions below depend on.
                                        f.eCasSkup.EditValue = 2S
                                        f.eSkupZdroj.EditValue = 4S
                                        f.eSkupiny.Checked = True
                                    End Sub)
                       ' Exactly two handles are expected for J17-A, one for March and one for
                       ' April.
                       Dim mesiace = Riadky(f.gwOdvOper, "Príkaz", "J17-A")
                       Assert.Equal(2, mesiace.Count)
                       ' Both rows are summed rather than picked by month, so the check holds
                       ' whichever order the grid sorts them in.
                       Assert.Equal(8D, CDec(f.gwOdvOper.GetRowCellValue(mesiace(0), "Čas")) + CDec(f.gwOdvOper.GetRowCellValue(mesiace(1), "Čas")))
                       ' Mesiac is compared as the month/year text, so the March row is found by
                       ' its label, not its position.
                       Dim marec = mesiace.Single(Function(r) f.gwOdvOper.GetRowCellValue(r, "Mesiac") = "3/2013")
                       Assert.Equal(160D, CDec(f.gwOdvOper.GetRowCellValue(marec, "Výkon")))
                       ' Clicking eCoJeVyluc raises one message, answered with OK. Its text must
                       ' contain the workplace condition of the exclusion rule.
                       Assert.Contains("KodPrac <> 41", Ui.Answering(Sub() f.eCoJeVyluc.PerformClick(), "OK").Single())
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Costing operations with their workplace, order and procedure joined, for the operations
    ' done between the dates (the whole last day counts).
    <Fact>
    Public Sub OperacieKalk_Open_ShowsOperationWithWorkplace()
        Prac(9181, "Zváranie J18")
        ' The report is at 10 PM on the day used as both From and To. It appears only if the upper
        ' bound covers the whole day, not just its midnight.
        Odpis("J18-A", 9181, #5/5/2013 10:00:00 PM#, 1D, 1D)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_OperacieKalk)(Function(m) m.btnOperacie)
                   Try
                       ' Before the dates are set the order must be absent, so the row found later
                       ' comes from the requery with the new range.
                       Assert.Empty(f.SQLDataDS.Tables("V_Operacie").Select("Prikaz = 'J18-A'"))
                       Ui.Answering(Sub()
                                        f.eOd.EditValue = #5/5/2013#
                                        f.eDo.EditValue = #5/5/2013#
                                    End Sub)
                       ' Single fails if the join duplicates the operation or the time cut drops
                       ' it.
                       Dim r = f.SQLDataDS.Tables("V_Operacie").Select("Prikaz = 'J18-A'").Single()
                       ' NazovPracoviska is reached through the Pr code "P9181" that Odpis writes
                       ' into T_Operacie.
                       Assert.Equal("Zváranie J18", r("NazovPracoviska"))
                       ' The pivot grid must be bound to the binding source rather than straight
                       ' to the table.
                       Assert.Same(f.BS_Operacie, f.PivotGridControl1.DataSource)
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' The workplaces with their costing workplace.
    <Fact>
    Public Sub Pracoviska_Open_ListsWorkplaceWithCostingName()
        Prac(9191, "Lakovňa J19")
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_Pracoviska)(Function(m) m.btnPracoviska)
                   Try
                       ' KodPrac is searched as an Integer. Riadky also accepts a cell holding
                       ' another numeric type through its CInt branch.
                       Dim r = Riadky(f.gwPracoviska, "KodPrac", 9191).Single()
                       ' Prac stores the costing code as "P" followed by the workplace code and
                       ' appends " kalk" to the costing name. The row shows them joined through
                       ' CisloPracKalk.
                       Assert.Equal("P9191", f.gwPracoviska.GetRowCellValue(r, "pr"))
                       Assert.Equal("Lakovňa J19 kalk", f.gwPracoviska.GetRowCellValue(r, "nazov"))
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' The monthly plan hours from the average (F_VypPlanHodZPriemVyk confirmed) for the rows picked
    ' with a click and a Ctrl+click, saved; the year's other row is left as it was. January's coefficient,
    ' typed with Return and left by clicking the button, is saved and used.
    <Fact>
    Public Sub PracoviskaPlan_VypocetZPriemeru_FillsMonthsAndSaves()
        Prac(9201, "Fréza J20")
        Prac(9204, "Vŕtačka J20")
        Prac(9205, "Brúska J20")
        ' Three 2014 rows with average plan hours 160, 100 and 80; only 9201 and 9205 get selected
        ' below.
        Ui.Sql("INSERT INTO T_Pracoviska_Plan_Rocny (Rok, KodPrac, Sadzba, PriemPlanHodin) VALUES (2014, 9201, 12, 160), (2014, 9204, 12, 100), (2014, 9205, 12, 80)")
        ' f and hotovo are declared outside the first Ui.Run because the clicks finish later, and
        ' the second Ui.Run has to work on the same form.
        Dim f As F_PracoviskaPlan = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Ui.Run(Sub()
                   f = Ui.OpenScreen(Of F_PracoviskaPlan)(Function(m) m.btnPracoviskaPlan)
                   f.vpRok.EditValue = "2014"
                   ' The single DataGridView inside grPlanPrac is the control the input helpers
                   ' click on by pixel position.
                   Dim bunky = Ui.AllControls(f.grPlanPrac).OfType(Of DataGridView)().Single()
                   ' The control's row index is the view's handle plus (bunky.RowCount −
                   ' gwPlanPrac.RowCount), which assumes any extra rows come first. Example: one
                   ' extra row maps handle 0 to row 1. Column 2 is used, and 5 pixels are added so
                   ' the click lands inside the cell.
                   Dim bunka = Function(kodPrac As Integer) bunky.GetCellDisplayRectangle(2, Riadky(f.gwPlanPrac, "KodPrac", kodPrac).Single() + bunky.RowCount - f.gwPlanPrac.RowCount, False).Location + New Drawing.Size(5, 5)
                   ' A plain click on 9201, then a Ctrl+click on 9205, leaves 9204 unselected.
                   ' Steps returns an event that the wait below blocks on.
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(bunky, bunka(9201)),
                                          Sub() UiInput.Click(bunky, bunka(9205), "Control_L"))
               End Sub)
        ' The wait is outside Ui.Run. After 20 seconds it fails the test instead of hanging it.
        Assert.True(hotovo.WaitOne(20000))
        ' The Finally puts January's coefficient back even on failure, since
        ' T_KoefZavOdPriemVykonov is shared by every test.
        Try
            Ui.Run(Sub()
                       Try
                           ' Pending messages from the clicks get processed before the calculation
                           ' button is pressed.
                           Ui.Pump(300)
                           ' The button opens F_VypPlanHodZPriemVyk, where the handler types 2 as
                           ' January's coefficient. The confirmation that follows is answered Yes.
                           Dim okna = Ui.Answering(Sub() f.btnVypPlanHodinPriem.PerformClick(),
                                                   Ui.InDialog(Of F_VypPlanHodZPriemVyk)(Sub(d)
                                                                                             Dim koef = Ui.AllControls(d.grKoef).OfType(Of DataGridView)().Single()
                                                                                             ' This uses the same row mapping as bunka above,
                                                                                             ' here in column 1 of the coefficient grid for month
                                                                                             ' 1.
                                                                                             Dim januar = koef.GetCellDisplayRectangle(1, Riadky(d.gwKoef, "Mesiac", 1).Single() + koef.RowCount - d.gwKoef.RowCount, False).Location + New Drawing.Size(5, 5)
                                                                                             ' Return commits the typed 2. Clicking btnVypocitaj
                                                                                             ' then leaves the cell, the path the test comment
                                                                                             ' says must still save and use it.
                                                                                             UiInput.Steps(d, Sub() UiInput.Click(koef, januar),
                                                                                                           Sub() UiInput.Press("2", "Return"),
                                                                                                           Sub() UiInput.Click(d.btnVypocitaj))
                                                                                         End Sub), "Yes")
                           ' Only the single confirmation answered Yes is expected besides the
                           ' dialog.
                           Assert.Equal(1, okna.Count)
                           ' Saving writes the computed yearly plans that the SQL checks below
                           ' read back.
                           Ui.Answering(Sub() f.btnUlozit.PerformClick())
                       Finally
                           f.Close()
                       End Try
                   End Sub)
            Assert.Equal(2D, CDec(Ui.Sql("SELECT Koeficient FROM T_KoefZavOdPriemVykonov WHERE Mesiac = 1")))
            ' The expected values are 13 times each average (160 × 13 = 2080, 80 × 13 = 1040),
            ' consistent with eleven months at coefficient 1 plus January at 2. The unselected
            ' 9204 must read 0.
            Assert.Equal({2080, 0, 1040}, {9201, 9204, 9205}.Select(Function(k) CInt(Ui.Sql("SELECT PlanRok FROM T_Pracoviska_Plan_Rocny WHERE Rok = 2014 AND KodPrac = @p0", k))).ToArray())
        Finally
            ' Coefficient 1 is written back so later tests see January as it was.
            Ui.Sql("UPDATE T_KoefZavOdPriemVykonov SET Koeficient = 1 WHERE Mesiac = 1")
        End Try
    End Sub

    ' Rule: "Vytvoriť plán" adds a zero row for each workplace that has none for the year, only once.
    <Fact>
    Public Sub PracoviskaPlan_VytvoritPlan_AddsOnlyMissingWorkplaces()
        Prac(9202, "Píla J20")
        Prac(9203, "Ohýbačka J20")
        ' 9202 already has a 2015 row with rate 5 and January plan 77, which the button must leave
        ' alone.
        Ui.Sql("INSERT INTO T_Pracoviska_Plan_Rocny (Rok, KodPrac, Sadzba, PlanMes01) VALUES (2015, 9202, 5, 77)")
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_PracoviskaPlan)(Function(m) m.btnPracoviskaPlan)
                   Try
                       f.vpRok.EditValue = "2015"
                       Ui.Answering(Sub() f.btnVytvAktPlan.PerformClick())
                       ' A second click checks that no duplicate rows appear.
                       Ui.Answering(Sub() f.btnVytvAktPlan.PerformClick())
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' The 2015 row count must equal the count of all workplaces, including those other tests
        ' created. This holds only while no other test writes 2015 plans.
        Assert.Equal(Ui.Sql("SELECT COUNT(*) FROM T_Pracoviska"), Ui.Sql("SELECT COUNT(*) FROM T_Pracoviska_Plan_Rocny WHERE Rok = 2015"))
        ' The existing row is not overwritten: its 77 stays.
        Assert.Equal(77, CInt(Ui.Sql("SELECT PlanMes01 FROM T_Pracoviska_Plan_Rocny WHERE Rok = 2015 AND KodPrac = 9202")))
        ' The added row for 9203 has December plan plus rate equal to 0, the zero row the rule
        ' creates.
        Assert.Equal(0, CInt(Ui.Sql("SELECT PlanMes12 + Sadzba FROM T_Pracoviska_Plan_Rocny WHERE Rok = 2015 AND KodPrac = 9203")))
    End Sub

    ' Output by operations in the chosen dates, each row marked whether the exclusion rule hits it.
    <Fact>
    Public Sub VykonyPoOperPoSprac_Dates_ShowRowsOfRangeOnly()
        Prac(9211, "Sústruh J21")
        Odpis("J21-A", 9211, #6/10/2016#, 3D, 30D)
        ' The July report lies outside the June range, so one row with 3 hours is expected.
        Odpis("J21-A", 9211, #7/10/2016#, 5D, 50D)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyPoOperPoSprac)(Function(m) m.btmVykonyPoOperaciach)
                   Try
                       Ui.Answering(Sub()
                                        f.eOd.EditValue = #6/1/2016#
                                        f.eDo.EditValue = #6/30/2016#
                                    End Sub)
                       Dim r = Riadky(f.gwOdvOper, "Prikaz", "J21-A").Single()
                       Assert.Equal(3D, CDec(f.gwOdvOper.GetRowCellValue(r, "Cas")))
                       ' Vyluc 0 means neither the order nor the workplace is hit by the exclusion
                       ' rule.
                       Assert.Equal(0, CInt(f.gwOdvOper.GetRowCellValue(r, "Vyluc")))
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Rule "Vylúčiť" (on when the form opens): overhead orders (REA/ZRA/ZRJ at 3rd place, Réžia,
    ' Messer) and the overhead workplaces are marked, and dropped when it is on; "Čo je vylúčené" shows the rule.
    <Fact>
    Public Sub VykonyPoOperPoSprac_Vyluc_DropsOverheadOrdersAndWorkplaces()
        Prac(9212, "Montáž J21")
        ' Prac inserts only when the code is missing, so an existing workplace 29 keeps its own
        ' name. The test expects its orders to be marked.
        Prac(29, "Réžia dielne")
        ' The first four orders should meet the order part of the rule: REA or ZRJ from the third
        ' character, the Réžia prefix and the Messer prefix. J21-B meets none of them.
        Dim prikazy = {"24REA-J21", "24ZRJ-J21", "Réžia J21", "Messer J21", "J21-B"}
        For Each p In prikazy
            Odpis(p, 9212, #8/10/2016#, 1D, 1D)
        Next
        Odpis("J21-C", 29, #8/10/2016#, 1D, 1D)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyPoOperPoSprac)(Function(m) m.btmVykonyPoOperaciach)
                   Try
                       Ui.Answering(Sub()
                                        f.eOd.EditValue = #8/1/2016#
                                        f.eDo.EditValue = #8/31/2016#
                                        ' The rule is switched off first, so the excluded rows
                                        ' stay visible with their flags.
                                        f.eVyluc.Checked = False
                                    End Sub)
                       Dim vyluc = Function(p As String) f.gwOdvOper.GetRowCellValue(Riadky(f.gwOdvOper, "Prikaz", p).Single(), "Vyluc")
                       ' Flags follow prikazy, then J21-C: only J21-B is 0, and J21-C is 1 because
                       ' of workplace 29.
                       Assert.Equal({1, 1, 1, 1, 0, 1}, prikazy.Concat({"J21-C"}).Select(Function(p) CInt(vyluc(p))).ToArray())
                       ' Switching the rule on requeries, and only J21-B must remain.
                       Ui.Answering(Sub() f.eVyluc.Checked = True)
                       Assert.Equal({"J21-B"}, prikazy.Concat({"J21-C"}).Where(Function(p) Riadky(f.gwOdvOper, "Prikaz", p).Any()).ToArray())
                       ' The rule text must show both the order condition and the workplace
                       ' condition.
                       Dim text = Ui.Answering(Sub() f.eCoJeVyluc.PerformClick(), "OK").Single()
                       Assert.Contains("'REA'", text)
                       Assert.Contains("KodPrac <> 41", text)
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Plan against actual per workplace and month; "Čo je vylúčené" tells the rule.
    <Fact>
    Public Sub VykonyPoPracMes_Year_PlanAgainstActualPerMonth()
        Prac(9221, "Brúska J22")
        ' Rate 10 with planned hours of 100 for January and 50 for February; March has no plan.
        Ui.Sql("INSERT INTO T_Pracoviska_Plan_Rocny (Rok, KodPrac, Sadzba, PlanMes01, PlanMes02) VALUES (2017, 9221, 10, 100, 50)")
        Odpis("J22-A", 9221, #1/15/2017#, 30D, 0D)
        ' Actual January hours are 30 + 12 = 42; the March report adds 8.
        Odpis("J22-A", 9221, #1/16/2017#, 12D, 0D)
        Odpis("J22-A", 9221, #3/16/2017#, 8D, 0D)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyPoPracMes)(Function(m) m.btnVykonyVyroby)
                   Try
                       Ui.Answering(Sub() f.vpRok.EditValue = "2017")
                       Dim g = f.gwPlanVykon
                       Dim r = Riadky(g, "KodPrac", 9221).Single()
                       Dim hodnoty = {"PlanMes01", "SkutHod01", "VykonPlan01", "VykonSkut01", "PlanMes03", "SkutHod03", "PlanHodSpolu", "SkutHodSpolu", "VykSkutSpolu"}.
                           Select(Function(c) CDec(g.GetRowCellValue(r, c))).ToArray()
                       ' January plan output is 100 × 10 = 1000 and actual is 42 × 10 = 420. March
                       ' has plan 0 against actual 8. Year totals: plan hours 150, actual hours 42
                       ' + 8 = 50, actual output 50 × 10 = 500.
                       Assert.Equal({100D, 42D, 1000D, 420D, 0D, 8D, 150D, 50D, 500D}, hodnoty)
                       ' The rule text must include the Messer condition on orders.
                       Assert.Contains("Prikaz NOT LIKE 'Messer%'", Ui.Answering(Sub() f.eCoJeVyluc.PerformClick(), "OK").Single())
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Monthly output of the year, 12 months with the empty ones as 0, in the grid and the chart;
    ' a month without plan has no percentage (no division by zero).
    <Fact>
    Public Sub VykonyMesacne_Year_SumsWorkplacesPerMonth_EmptyPercentWithoutPlan()
        ' Vykon arguments after the workplace are plan output, actual output, plan hours and
        ' actual hours.
        Vykon(2018, 3, 9231, 100, 150, 10, 12)
        Vykon(2018, 3, 9232, 200, 150, 20, 18)
        Vykon(2018, 5, 9231, 0, 40, 0, 4)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyMesacne)(Function(m) m.btnVykMesacne)
                   Try
                       Ui.Answering(Sub() f.vpRok.EditValue = "2018")
                       Dim g = f.gwVykonyMes
                       Assert.Equal(12, g.RowCount)
                       Dim mes = Function(m As Integer) Riadky(g, "Mesiac", m).Single()
                       ' March: plan 100 + 200 = 300, actual 150 + 150 = 300, percentage 300 / 300
                       ' × 100 = 100. Plan hours are 10 + 20 = 30 and actual hours 12 + 18 = 30.
                       Assert.Equal({300D, 300D, 100D, 30D, 30D}, {"PlanVyk", "SkutVyk", "PercVyk", "PlanHod", "SkutHod"}.Select(Function(c) CDec(g.GetRowCellValue(mes(3), c))).ToArray())
                       ' July has no source rows but still appears, with 0.
                       Assert.Equal(0D, CDec(g.GetRowCellValue(mes(7), "SkutVyk")))
                       ' May's KritVyk is expected to equal its actual output of 40.
                       Assert.Equal(40D, CDec(g.GetRowCellValue(mes(5), "KritVyk")))
                       ' May's plan is 0, so the percentage is DBNull rather than a division by
                       ' zero, and it displays as empty text.
                       Assert.IsType(Of DBNull)(g.GetRowCellValue(mes(5), "PercVyk"))
                       Assert.Equal("", g.GetRowCellDisplayText(mes(5), g.Columns("PercVyk")))
                       ' The chart has one point per month, empty months included.
                       Assert.Equal(12, f.ChartControl1.Series(0).Points.Count)
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' Cumulative output from January to each month; with no plan yet the percentage is 0, so the
    ' form's dial and the print form can read it.
    <Fact>
    Public Sub VykonyMesacneKum_Year_AddsUpMonths()
        Vykon(2019, 1, 9241, 100, 50, 10, 5)
        Vykon(2019, 2, 9241, 100, 250, 10, 25)
        Vykon(2019, 4, 9241, 0, 20, 0, 2)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyMesacneKum)(Function(m) m.btnVykMesKum)
                   Try
                       Ui.Answering(Sub() f.vpRok.EditValue = "2019")
                       Dim g = f.gwVykonyMes
                       Assert.Equal(12, g.RowCount)
                       Dim mes = Function(m As Integer) Riadky(g, "Mesiac", m).Single()
                       ' February cumulative: plan 100 + 100 = 200, actual 50 + 250 = 300,
                       ' percentage 300 / 200 × 100 = 150. Actual hours are 5 + 25 = 30.
                       Assert.Equal({200D, 300D, 150D, 100D, 30D}, {"PlanVyk", "SkutVyk", "PercVyk", "KritVyk", "SkutHod"}.Select(Function(c) CDec(g.GetRowCellValue(mes(2), c))).ToArray())
                       ' December adds April's 20 with no further plan: 320 / 200 × 100 = 160.
                       Assert.Equal({200D, 320D, 160D}, {"PlanVyk", "SkutVyk", "PercVyk"}.Select(Function(c) CDec(g.GetRowCellValue(mes(12), c))).ToArray())
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' No test writes 2012, yet the view must return a non-null 0 percentage for its January.
        ' Otherwise CDec would fail on DBNull.
        Assert.Equal(0D, CDec(Ui.Sql("SELECT PercVyk FROM V_VykVyrMes_Kumul_Dopl WHERE Rok = 2012 AND Mesiac = 1")))
    End Sub

    ' The printed report of the chosen year and month: monthly and cumulative subreports with
    ' the actuals up to that month and the cumulative percentage.
    <Fact>
    Public Sub VykonyTlac_Tlac_PreviewShowsChosenYearMonths()
        For m = 1 To 12
            ' Month m gets plan 100, actual 10 × m, plan hours 10 and actual hours m.
            Vykon(2020, m, 9251, 100, 10 * m, 10, m)
        Next
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_VykonyTlac)(Function(m) m.btnVykMesTlac)
                   ' The form count before printing lets the preview be identified as exactly one
                   ' new form.
                   Dim nahlady = Application.OpenForms.Count
                   Try
                       Ui.Answering(Sub()
                                        f.vpRok.EditValue = "2020"
                                        f.vpMesiac.EditValue = "6"
                                    End Sub)
                       ' After June is chosen, July's actual is DBNull: months after the chosen
                       ' one carry no actuals.
                       Assert.IsType(Of DBNull)(f.gwVykonyMes.GetRowCellValue(Riadky(f.gwVykonyMes, "Mesiac", 7).Single(), "SkutVyk"))
                       Ui.Answering(Sub() f.SimpleButton1.PerformClick())
                       ' The last open form is taken as the preview opened by the print button.
                       Dim nahlad = Application.OpenForms.Cast(Of Form).Last()
                       Assert.Equal(nahlady + 1, Application.OpenForms.Count)
                       Assert.NotEmpty(Ui.AllControls(nahlad).OfType(Of PictureBox)())
                       ' The report the button built and handed to the preview: June 2020 at 35 %.
                       Dim rep = CType(nahlad.Tag, R_VykonyTlac)
                       nahlad.Close()
                       ' Cumulative to June: plan 6 × 100 = 600, actual 10 + 20 + … + 60 = 210,
                       ' and 210 / 600 = 35 %. The text uses a decimal comma.
                       Assert.Equal("35,00 %", rep.XrLabel3.Text)
                       ' The monthly subreport's June row as printed: the numbers as n0, the percentage as n2.
                       Dim texty = CType(GetType(DevExpress.XtraReports.UI.XtraReport).GetField("built", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(rep), IEnumerable).
                           Cast(Of Object)().Select(Function(i) CStr(i.GetType().GetField("Text").GetValue(i)))
                       ' June's printed row: month 6, hours 10 and 6 with difference −4, output
                       ' 100 and 60 with difference −40, and 60 / 100 as 60,00.
                       Assert.Contains("|6|10|6|-4|100|60|-40|60,00|", String.Join("|", texty))
                       Dim mes = CType(rep.r1.ReportSource, R_VykonyTlacMes).SQLDataDS.Tables("V_VykVyrMes_DoplT")
                       ' The monthly subreport's table holds all 12 months even though only up to
                       ' June has actuals.
                       Assert.Equal(12, mes.Rows.Count)
                       Assert.Equal(60D, mes.Select("Mesiac = 6")(0)("SkutVyk"))
                       Assert.IsType(Of DBNull)(mes.Select("Mesiac = 7")(0)("SkutVyk"))
                       Dim kum = CType(rep.r2.ReportSource, R_VykonyTlacMesKum).SqlDataDS.Tables("V_VykVyrMes_Kumul_DoplT")
                       ' The cumulative subreport's June row matches the 600 and 210 behind the 35
                       ' %.
                       Assert.Equal({600D, 210D}, {"PlanVyk", "SkutVyk"}.Select(Function(c) CDec(kum.Select("Mesiac = 6")(0)(c))).ToArray())
                   Finally
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ' The device list filtered by a search text, a device deleted, and one changed on its card,
    ' its customer picked in the drop-down.
    <Fact>
    Public Sub Zariadenia_FilterDeleteAndCard_UpdateTheDevices()
        Dim kodA = Ui.Sql("INSERT INTO T_Zariadenia (typZariadenia, serioveCislo, kodStavZariadenia) VALUES ('Čerpadlo', 'J26A-SN-A', 1); SELECT SCOPE_IDENTITY()")
        Dim kodB = Ui.Sql("INSERT INTO T_Zariadenia (typZariadenia, serioveCislo, kodStavZariadenia) VALUES ('Ventilátor', 'J26A-SN-B', 1); SELECT SCOPE_IDENTITY()")
        ' The company name comes from Ui.Mark and is inserted as not deleted, so it can be picked
        ' in the drop-down.
        Dim zakaznik = CInt(Ui.Sql("INSERT INTO T_Firmy (NazovFirmy, Vymazane) VALUES (@p0, 0); SELECT SCOPE_IDENTITY()", Ui.Mark("J26")))
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of fZariadenia)(Function(m) m.btZariadenia)
                   Dim g = f.gwZariadenia
                   Try
                       Ui.Answering(Sub()
                                        ' The search text matches the start of both serial
                                        ' numbers, so exactly these two devices are listed.
                                        f.vpVyhladavanie.EditValue = "J26A-SN"
                                        f.BT_obnovit.PerformClick()
                                    End Sub)
                       Assert.Equal(2, g.RowCount)
                       ' The key is converted to Long to match the bigint kodZariadenia column, so
                       ' LocateByValue finds the row.
                       g.FocusedRowHandle = g.LocateByValue("kodZariadenia", CLng(kodA))
                       ' The delete confirmation names the serial number and is answered Yes.
                       Assert.Contains("J26A-SN-A", Ui.Answering(Sub() f.btZmazat.PerformClick(), "Yes").Single())
                       Assert.Equal(1, g.RowCount)
                       g.FocusedRowHandle = g.LocateByValue("kodZariadenia", CLng(kodB))
                       ' On the card, the drop-down is opened, the company row is focused and
                       ' Return picks it. Clicking eMiesto moves focus out before the location is
                       ' typed and OK is pressed.
                       Ui.Answering(Sub() f.btZobrazit.PerformClick(),
                                    Ui.InDialog(Of fZariadenie)(Sub(karta)
                                                                    Dim firmy = karta.eZakaznik.Properties.View
                                                                    UiInput.Steps(karta, Sub() UiInput.OpenDropDown(karta.eZakaznik),
                                                                                  Sub()
                                                                                      firmy.FocusedRowHandle = firmy.LocateByValue("KodFirmy", zakaznik)
                                                                                      UiInput.Press("Return")
                                                                                  End Sub,
                                                                                  Sub() UiInput.Click(karta.eMiesto),
                                                                                  Sub()
                                                                                      karta.eMiesto.EditValue = "Hala J26"
                                                                                      karta.BT_ok.PerformClick()
                                                                                  End Sub)
                                                                End Sub))
                       ' The list must show the new location without reopening.
                       Assert.Equal("Hala J26", g.GetRowCellValue(Riadky(g, "kodZariadenia", CLng(kodB)).Single(), "miestoZariadenia"))
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' The database must agree with the screen: A is gone, and B has the new location and
        ' customer.
        Assert.Equal(0, CInt(Ui.Sql("SELECT COUNT(*) FROM T_Zariadenia WHERE kodZariadenia = @p0", kodA)))
        Assert.Equal("Hala J26", Ui.Sql("SELECT miestoZariadenia FROM T_Zariadenia WHERE kodZariadenia = @p0", kodB))
        Assert.Equal(zakaznik, CInt(Ui.Sql("SELECT kodZakaznik FROM T_Zariadenia WHERE kodZariadenia = @p0", kodB)))
    End Sub

    ' Error path: a device that other rows still refer to is not deleted (SQL error 547 told as a warning).
    <Fact>
    Public Sub Zariadenia_ZmazatPouzite_WarnsAndKeepsDevice()
        Dim kod = Ui.Sql("INSERT INTO T_Zariadenia (typZariadenia, serioveCislo) VALUES ('Kompresor', 'J26B-SN-C'); SELECT SCOPE_IDENTITY()")
        ' A test table references the device by foreign key, so deleting it raises SQL error 547.
        Ui.Sql("CREATE TABLE T_TestZariadenieDiel (Kod int, kodZariadenia bigint REFERENCES T_Zariadenia (kodZariadenia))")
        Ui.Sql("INSERT INTO T_TestZariadenieDiel (Kod, kodZariadenia) VALUES (1, @p0)", kod)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of fZariadenia)(Function(m) m.btZariadenia)
                   Try
                       Ui.Answering(Sub()
                                        f.vpVyhladavanie.EditValue = "J26B-SN-C"
                                        f.BT_obnovit.PerformClick()
                                    End Sub)
                       ' Handle 0 is the only row the search leaves.
                       f.gwZariadenia.FocusedRowHandle = 0
                       ' Yes answers the confirmation and OK the warning. okna(1) is the second
                       ' message.
                       Dim okna = Ui.Answering(Sub() f.btZmazat.PerformClick(), "Yes", "OK")
                       Assert.Contains("nie je možné zmazať", okna(1))
                       Assert.Equal(1, f.gwZariadenia.RowCount)
                   Finally
                       f.Close()
                   End Try
               End Sub)
        ' The device must still be in the database after the failed delete.
        Assert.Equal(1, CInt(Ui.Sql("SELECT COUNT(*) FROM T_Zariadenia WHERE kodZariadenia = @p0", kod)))
    End Sub

#Region "helpers"

    ''' <summary>A workplace with its costing workplace "P" &amp; kod (as TPV2000_Import adds them), once.</summary>
    Private Shared Sub Prac(kod As Integer, nazov As String)
        ' NOT EXISTS makes both inserts run at most once per code, so several tests can call Prac
        ' with the same workplace.
        Ui.Sql("INSERT INTO T_Kalk_Pracoviska (pr, nazov, tp) SELECT @p0, @p1, 10 WHERE NOT EXISTS (SELECT * FROM T_Kalk_Pracoviska WHERE pr = @p0)", "P" & kod, nazov & " kalk")
        Ui.Sql("INSERT INTO T_Pracoviska (KodPrac, CisloPracKalk, NazovPracoviska) SELECT @p0, @p1, @p2 WHERE NOT EXISTS (SELECT * FROM T_Pracoviska WHERE KodPrac = @p0)", kod, "P" & kod, nazov)
    End Sub

    ''' <summary>
    ''' This counter gives each reported operation a distinct Co value across all tests of the run.
    ''' It is Shared and never reset.
    ''' </summary>
    Private Shared cisloOperacie As Integer

    ''' <summary>A reported operation of an order on a workplace (T_Operacie + T_OperacieOdpis).</summary>
    Private Shared Sub Odpis(prikaz As String, kodPrac As Integer, kdy As Date, cas As Decimal, mzda As Decimal)
        cisloOperacie += 1
        ' The operation is tied to its workplace through Pr, the same "P" code that Prac writes.
        Ui.Sql("INSERT INTO T_Operacie (Prikaz, ip, Co, Pr, Naz) VALUES (@p0, '1', @p1, @p2, 'oper')", prikaz, cisloOperacie, "P" & kodPrac)
        ' The report matches its operation on Prikaz, Ip '1' and Co. Its Mzda is what the first
        ' test reads back summed as Výkon.
        Ui.Sql("INSERT INTO T_OperacieOdpis (Prikaz, Ip, Co, Prac, Cas, Kdy, Mzda, Program) VALUES (@p0, '1', @p1, 'Novák', @p2, @p3, @p4, 1)", prikaz, cisloOperacie, cas, kdy, mzda)
    End Sub

    ''' <summary>One workplace's month of output, as TPV2000_Import writes it into T_VykVyrMesPrac.</summary>
    Private Shared Sub Vykon(rok As Integer, mesiac As Integer, kodPrac As Integer, planVyk As Decimal, skutVyk As Decimal, planHod As Decimal, skutHod As Decimal)
        ' Each call adds one row. Repeating the same year, month and workplace adds a second row
        ' rather than replacing the first.
        Ui.Sql("INSERT INTO T_VykVyrMesPrac (Rok, Mesiac, KodPrac, PlanVyk, SkutVyk, PlanHod, SkutHod) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
               rok, mesiac, kodPrac, planVyk, skutVyk, planHod, skutHod)
    End Sub

    ''' <summary>The handles of the grid rows whose field has the value.</summary>
    Private Shared Function Riadky(g As DevExpress.XtraGrid.Views.Grid.GridView, pole As String, hodnota As Object) As List(Of Integer)
        ' Object.Equals matches only values of the same type. The second branch lets an Integer
        ' search value match a cell of another numeric type via CInt, skipping DBNull. Only
        ' handles 0 to RowCount − 1 are scanned.
        Return Enumerable.Range(0, g.RowCount).Where(Function(r) Object.Equals(g.GetRowCellValue(r, pole), hodnota) OrElse
            (TypeOf hodnota Is Integer AndAlso Not IsDBNull(g.GetRowCellValue(r, pole)) AndAlso CInt(g.GetRowCellValue(r, pole)) = hodnota)).ToList()
    End Function

#End Region
End Class
