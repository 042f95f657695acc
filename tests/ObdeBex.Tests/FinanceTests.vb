''' <summary>
''' Orders, revenue, the accounting journal and added value: the rows are written into the
''' program's tables, and the forms, opened as F_Main opens them, show what their views, pivots
''' and charts compute from them. Each test uses years of its own, so rows of other tests stay out.
''' </summary>
Public Class FinanceTests

#Region "Helpers"
    ''' <summary>An invoice of company spol (1 Alfa, 2 Beta) for the partner refAD; returns its KodFa.</summary>
    Private Shared Function Faktura(cislo As String, spol As Integer, datum As Date, suma As Decimal, Optional agenda As Integer = 1,
                                    Optional refAD As Integer = 100, Optional zakazka As String = Nothing, Optional storno As Date? = Nothing,
                                    Optional firma As String = Nothing) As Long
        Ui.Sql("insert into T_Fa (Cislo, Spol, Agenda, Datum, DatZdPln, Kc0, KcDPH1, RefAD, Firma, CisloZak, DatStorn, VylucitZFa) values (@p0, @p1, @p2, @p3, @p3, @p4, @p5, @p6, @p7, @p8, @p9, 0)",
               cislo, spol, agenda, datum, suma, suma / 5, refAD, If(firma, cislo), zakazka, If(storno.HasValue, CObj(storno.Value), Nothing))
        Return CLng(Ui.Sql("select max(KodFa) from T_Fa where Cislo = @p0", cislo))
    End Function

    ''' <summary>An order as the order import leaves it in T_Obj (RelTPObj 1 received, 2 sent); returns its KodObj.</summary>
    Private Shared Function Objednavka(cislo As String, spol As Integer, datum As Date, suma As Decimal, Optional relTPObj As Integer = 1,
                                       Optional refAD As Integer = 100, Optional firma As String = Nothing, Optional storno As Date? = Nothing,
                                       Optional zakazka As String = Nothing, Optional dodane As Boolean = True) As Long
        Ui.Sql("insert into T_Obj (Cislo, Spol, RelTPObj, Datum, SpoluBezDPH, RefAD, Firma, DatStorn, CisloZak, CisloZakTPV, BDodano, DatumRokMes, DatumRok, DatumRokQ, Rok, Pocet, Mesiac) " &
               "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p8, @p9, @p10, @p11, @p12, @p11, 1, @p13)",
               cislo, spol, relTPObj, datum, suma, refAD, If(firma, cislo), If(storno.HasValue, CObj(storno.Value), Nothing), zakazka, dodane,
               datum.ToString("yyyy-MM"), datum.Year, datum.Year & "-Q" & (datum.Month + 2) \ 3, Mesiace(datum.Month - 1))
        Return CLng(Ui.Sql("select max(KodObj) from T_Obj where Cislo = @p0", cislo))
    End Function

    ''' <summary>The month names the views give (Mesiac).</summary>
    Private Shared ReadOnly Mesiace As String() = {"01-jan", "02-feb", "03-mar", "04-apr", "05-máj", "06-jún", "07-júl", "08-aug", "09-sep", "10-okt", "11-nov", "12-dec"}

    ''' <summary>A pivot cell or chart point holds the expected sum.</summary>
    Private Shared Sub Suma(expected As Decimal, actual As Decimal?)
        Assert.True(actual.HasValue AndAlso actual.Value = expected, $"expected {expected}, got {If(actual.HasValue, actual.Value.ToString(), "empty")}")
    End Sub

    ''' <summary>Sets a later period as a user types both dates (each change reloads): the end first, so Od never passes Do.</summary>
    Private Shared Sub Obdobie(od As DevExpress.XtraEditors.DateEdit, [do] As DevExpress.XtraEditors.DateEdit, rok As Integer)
        Ui.Answering(Sub()
                         [do].EditValue = New Date(rok, 12, 31)
                         od.EditValue = New Date(rok, 1, 1)
                     End Sub)
    End Sub

    ''' <summary>The pivot as it is shown: the row headers, then one column per cell column, each captioned by its header.</summary>
    Private Shared Function Tabulka(p As DevExpress.XtraPivotGrid.PivotGridControl) As DataTable
        Return CType(GetType(DevExpress.XtraPivotGrid.PivotGridControl).GetMethod("ShownTable", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, Nothing), DataTable)
    End Function

    ''' <summary>The pivot's cell in the row with the given header and the column with the given caption; Nothing when empty or missing.</summary>
    Private Shared Function Bunka(p As DevExpress.XtraPivotGrid.PivotGridControl, riadok As String, stlpec As String) As Decimal?
        Dim t = Tabulka(p)
        Dim col = t.Columns.Cast(Of DataColumn).FirstOrDefault(Function(c) c.ColumnName.StartsWith("C") AndAlso c.Caption = stlpec)
        Dim row = t.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) Convert.ToString(r(0)) = riadok)
        If col Is Nothing OrElse row Is Nothing OrElse IsDBNull(row(col)) Then Return Nothing
        Return Convert.ToDecimal(row(col))
    End Function

    ''' <summary>The chart's point of a series at an argument; Nothing when missing.</summary>
    Private Shared Function Bod(ch As DevExpress.XtraCharts.ChartControl, seria As String, argument As String) As Decimal?
        Dim s = ch.Series.Cast(Of DevExpress.XtraCharts.Series).FirstOrDefault(Function(x) x.Name = seria)
        Dim p = s?.Points.FirstOrDefault(Function(x) Convert.ToString(x.Argument) = argument)
        Return If(p Is Nothing, CType(Nothing, Decimal?), CDec(p.Value))
    End Function

    ''' <summary>The chart's arguments, as its export (btnGrafToXls) writes them, follow the pivot's rows (its total row aside).</summary>
    Private Shared Sub GrafPodlaPivotu(export As DevExpress.XtraEditors.SimpleButton, p As DevExpress.XtraPivotGrid.PivotGridControl, z As String)
        Dim subor = IO.Path.Combine(IO.Path.GetTempPath(), z.Replace(" ", "_") & ".xlsx")
        Try
            Ui.Answering(Sub() export.PerformClick(), subor)
        Catch ex As ComponentModel.Win32Exception
            ' the file is written; opening it fails here, where no program is registered for .xlsx
        End Try
        Dim argumenty = MiniExcelLibs.MiniExcel.Query(subor).Cast(Of IDictionary(Of String, Object)).Skip(1).Select(Function(r) CStr(r("A"))).ToArray()
        IO.File.Delete(subor)
        Dim riadky = Tabulka(p).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Assert.Equal(riadky.Take(riadky.Length - 1).ToArray(), argumenty)
    End Sub

    Private Shared Function Riadok(gw As DevExpress.XtraGrid.Views.Grid.GridView, pole As String, hodnota As Object) As Integer
        Dim h = gw.LocateByValue(pole, hodnota)
        Assert.True(h >= 0, pole & " " & Convert.ToString(hodnota) & " not shown")
        Return h
    End Function
#End Region

#Region "Orders"
    ' The orders source lists received and sent orders of the period, cancelled and
    ' intercompany ones only when asked.
    <Fact>
    Public Sub OrdersSource_Filters_ShowTheChosenOrders()
        Dim z = Ui.Mark("J27")
        Dim dosla = Objednavka(z & "a", 1, #3/5/2061#, 100)
        Dim vysla = Objednavka(z & "b", 1, #3/6/2061#, 200, relTPObj:=2)
        Dim storno = Objednavka(z & "c", 2, #3/7/2061#, 300, storno:=#3/8/2061#)
        Dim medzi = Objednavka(z & "d", 1, #3/9/2061#, 400, refAD:=2)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjZdroj)(Function(m) m.btmObjednavkyZdroj)
                   Obdobie(f.eOd, f.eDo, 2061)
                   Dim kody = Function() Enumerable.Range(0, f.gwObjednavky.RowCount).Select(Function(i) CLng(f.gwObjednavky.GetRowCellValue(i, "KodObj"))).OrderBy(Function(k) k).ToArray()
                   Assert.Equal({dosla}, kody())
                   Ui.Answering(Sub() f.eVysleObj.Checked = True)
                   Assert.Equal({dosla, vysla}, kody())
                   Ui.Answering(Sub() f.eDosleObj.Checked = False)
                   Assert.Equal({vysla}, kody())
                   Ui.Answering(Sub()
                                    f.eDosleObj.Checked = True
                                    f.eStornovane.Checked = True
                                    f.eMedziZav.Checked = True
                                End Sub)
                   Assert.Equal({dosla, vysla, storno, medzi}, kody())
                   f.Close()
               End Sub)
    End Sub

    ' With both dates cleared, a year back leaves them empty, and the next dates typed reload the orders.
    <Fact>
    Public Sub OrdersSource_YearBackWithoutDates_KeepsReloading()
        Dim z = Ui.Mark("J27")
        Dim tento = Objednavka(z & "a", 1, #3/5/2062#, 100)
        Dim buduci = Objednavka(z & "b", 1, #3/5/2063#, 100)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjZdroj)(Function(m) m.btmObjednavkyZdroj)
                   Dim kody = Function() Enumerable.Range(0, f.gwObjednavky.RowCount).Select(Function(i) CLng(f.gwObjednavky.GetRowCellValue(i, "KodObj"))).Where(Function(k) k = tento OrElse k = buduci).OrderBy(Function(k) k).ToArray()
                   Ui.Answering(Sub()
                                    f.eOd.EditValue = Nothing
                                    f.eDo.EditValue = Nothing
                                    f.btnRokDole.PerformClick()
                                End Sub)
                   Assert.Null(f.eDo.EditValue)
                   Assert.Equal({tento, buduci}, kody())
                   Obdobie(f.eOd, f.eDo, 2062)
                   Assert.Equal({tento}, kody())
                   f.Close()
               End Sub)
    End Sub

    ' Orders by period (TypZobr 1) sum the received orders per month and company, the chart
    ' holds the same sums; by customer (TypZobr 2) the rows are the customers, largest first.
    <Fact>
    Public Sub OrdersActual_ByPeriodAndByCustomer_SumsTheOrders()
        Dim z = Ui.Mark("J28")
        Objednavka(z & "a", 1, #4/5/2062#, 100, firma:=z & " Malá")
        Objednavka(z & "b", 1, #4/20/2062#, 150, firma:=z & " Veľká")
        Objednavka(z & "c", 2, #5/2/2062#, 700, firma:=z & " Veľká")
        Objednavka(z & "d", 1, #5/3/2062#, 999, relTPObj:=2, firma:=z & " Malá")
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjSkutocnost)(Function(m) m.btmObjPoObd)
                   Assert.Equal(1, f.TypZobr)
                   Obdobie(f.eOd, f.eDo, 2062)
                   Suma(250D, Bunka(f.grObj, "2062-04", "Alfa"))
                   Assert.Null(Bunka(f.grObj, "2062-04", "Beta"))
                   Suma(700D, Bunka(f.grObj, "2062-05", "Beta"))
                   Suma(950D, Bunka(f.grObj, "Grand Total", "Grand Total"))
                   Ui.Pump(50)
                   Suma(250D, Bod(f.ChartControl1, "Alfa", "2062-04"))
                   Suma(700D, Bod(f.ChartControl1, "Beta", "2062-05"))
                   f.Close()

                   f = Ui.OpenScreen(Of F_ObjSkutocnost)(Function(m) m.BarButtonItem22)
                   Assert.Equal(2, f.TypZobr)
                   Obdobie(f.eOd, f.eDo, 2062)
                   Dim t = Tabulka(f.grObj)
                   Assert.Equal({z & " Veľká", z & " Malá", "Grand Total"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
                   Suma(850D, Bunka(f.grObj, z & " Veľká", "Grand Total"))
                   f.Close()
               End Sub)
    End Sub

    ' Orders compared by years: the month rows of each year's column sum that year's received orders;
    ' the chart shows the months in the pivot's order, though a later year brings a month between earlier ones.
    <Fact>
    Public Sub OrdersCompareYears_SumsEachYearByMonth()
        Dim z = Ui.Mark("J29")
        Objednavka(z & "a", 1, #6/1/2063#, 120)
        Objednavka(z & "b", 2, #6/30/2063#, 80)
        Objednavka(z & "c", 1, #6/15/2064#, 500)
        Objednavka(z & "d", 1, #6/16/2064#, 50, storno:=#6/17/2064#)
        Objednavka(z & "e", 1, #12/1/2063#, 10)
        Objednavka(z & "f", 1, #11/1/2064#, 10)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjPorRokov)(Function(m) m.btnObjPorRokov)
                   Suma(200D, Bunka(f.grObj, "06-jún", "2063"))
                   Suma(500D, Bunka(f.grObj, "06-jún", "2064"))
                   GrafPodlaPivotu(f.btnGrafToXls, f.grObj, z)
                   f.Close()
               End Sub)
    End Sub

    ' The incoming orders evaluation sums the received orders of the period per month and company.
    <Fact>
    Public Sub IncomingOrdersEvaluation_SumsPerMonthAndCompany()
        Dim z = Ui.Mark("J30")
        Objednavka(z & "a", 1, #7/1/2065#, 300)
        Objednavka(z & "b", 1, #7/2/2065#, 30)
        Objednavka(z & "c", 2, #8/1/2065#, 45)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjD_Vyhodnotenie)(Function(m) m.ObjDVyhodnotenie)
                   Obdobie(f.eOd, f.eDo, 2065)
                   Suma(330D, Bunka(f.grObj, "2065-07", "Alfa"))
                   Suma(45D, Bunka(f.grObj, "2065-08", "Beta"))
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>Production records of a job: an operation with its price and hours.</summary>
    Private Shared Sub Odvod(zakazka As String, cena As Decimal, hodiny As Double)
        Ui.Sql("insert into T_TPV2000_OdvOper_Full (klic_zakazky, id_zakazky, stav_zakazky, objednavka, cena_oper, cas_odvodu_hod) values (1, @p0, 'A', @p0, @p1, @p2)", zakazka, cena, hodiny)
    End Sub

    ' The margin table takes the invoices of each order less its production costs, and the
    ' average hourly rate over the production hours; an order with no hours has no rate (no
    ' division by zero); the related orders of the other company show. Zobraziť opens the
    ' order's detail with its invoices and profit.
    <Fact>
    Public Sub IncomingOrdersTable_MarginAndRate_AndDetail()
        Dim z = Ui.Mark("J31")
        Dim zakA = "A" & z.Substring(4), zakB = "B" & z.Substring(4)
        Dim objA = Objednavka(z & "a", 1, #2/10/2012#, 1000, zakazka:=zakA)
        Dim objB = Objednavka(z & "b", 1, #2/11/2012#, 500, zakazka:=zakB)
        Faktura(z & "fa1", 1, #3/1/2012#, 600, zakazka:=zakA)
        Faktura(z & "fa2", 1, #3/20/2012#, 400, zakazka:=zakA)
        Faktura(z & "fb", 1, #3/2/2012#, 300, zakazka:=zakB)
        Odvod(zakA, 200, 20)
        Odvod(zakB, 100, 0)
        Ui.Sql("update T_Obj set ObjVnaAGA = @p0, OjbDAga = @p1 where KodObj = @p2", z & "v", z & "d", objA)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_ObjD_Vyh_Tabulka)(Function(m) m.btmObjDVyhTabulka)
                   Ui.Answering(Sub()
                                    f.vpIbaDodane.Checked = False
                                    f.vpRokZapis.EditValue = "2012"
                                End Sub)
                   Dim a = Riadok(f.gwObjD, "KodObj", objA), b = Riadok(f.gwObjD, "KodObj", objB)
                   Assert.Equal(1000D, CDec(f.gwObjD.GetRowCellValue(a, f.colFaSpoluBezDPH)))
                   Assert.Equal(800D, CDec(f.gwObjD.GetRowCellValue(a, f.colHrubaMarza)))
                   Assert.Equal(50D, CDec(f.gwObjD.GetRowCellValue(a, f.colPriemHodSadzba)))
                   Assert.Equal(200D, CDec(f.gwObjD.GetRowCellValue(b, f.colHrubaMarza)))
                   Assert.True(IsDBNull(f.gwObjD.GetRowCellValue(b, f.colPriemHodSadzba)))
                   Assert.Equal("", f.gwObjD.GetRowCellDisplayText(b, f.colPriemHodSadzba))
                   Assert.Equal(z & "v", f.gwObjD.GetRowCellValue(a, f.colObjVnaZALTEZA))
                   Assert.Equal(z & "d", f.gwObjD.GetRowCellValue(a, f.colOjbDZalteza))

                   f.gwObjD.FocusedRowHandle = Riadok(f.gwObjD, "KodObj", objA)
                   Ui.Answering(Sub() f.B_zobrazit.PerformClick())
                   Dim d = Ui.OpenForm(Of F_ObjD)()
                   Assert.Equal(objA, CLng(d.KodObj))
                   Assert.Equal(2, d.gwFaktury.RowCount)
                   Assert.Equal(1000D, CDec(d.FaSpoluBezDPHTextEdit.EditValue))
                   Assert.Equal(1000D, CDec(d.eZiskKalk.EditValue))
                   d.Close()
                   f.Close()
               End Sub)
    End Sub
#End Region

#Region "Revenue"
    ' The invoices source lists the period's sent invoices, not the cancelled, advance or
    ' intercompany ones; "Vylúč Fa" marks an invoice excluded, the refresh hides it unless
    ' "Zobr. vylúčené" is on, "Zruš vylúčenie" takes it back.
    <Fact>
    Public Sub InvoicesSource_ExcludeAndInclude_MarksTheInvoice()
        Dim z = Ui.Mark("J32")
        Dim a = Faktura(z & "a", 1, #3/1/2066#, 100)
        Dim b = Faktura(z & "b", 2, #4/1/2066#, 200, agenda:=2)
        Faktura(z & "c", 1, #4/2/2066#, 300, storno:=#4/3/2066#)
        Faktura(z & "d", 1, #4/4/2066#, 400, agenda:=8)
        Faktura(z & "e", 1, #4/5/2066#, 500, refAD:=2)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_FakturyVsetky)(Function(m) m.BarButtonItem25)
                   Obdobie(f.eOd, f.eDo, 2066)
                   Assert.Equal(2, f.gwFa.RowCount)
                   f.gwFa.FocusedRowHandle = Riadok(f.gwFa, "KodFa", a)
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.BarButtonItem1))
                   Assert.True(CBool(Ui.Sql("select VylucitZFa from T_Fa where KodFa = @p0", a)))
                   Assert.True(CBool(f.gwFa.GetFocusedRowCellValue(f.colVylucitZFa)))
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.BarButtonItem3))
                   Assert.Equal({b}, Enumerable.Range(0, f.gwFa.RowCount).Select(Function(i) CLng(f.gwFa.GetRowCellValue(i, "KodFa"))).ToArray())
                   Ui.Answering(Sub() f.eZobrVyl.Checked = True)
                   f.gwFa.FocusedRowHandle = Riadok(f.gwFa, "KodFa", a)
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.BarButtonItem2))
                   Assert.False(CBool(Ui.Sql("select VylucitZFa from T_Fa where KodFa = @p0", a)))
                   Ui.Answering(Sub() f.vpVsetky.Checked = True)
                   Assert.Equal(5, f.gwFa.RowCount)
                   f.Close()
               End Sub)
    End Sub

    ' An invoice excluded in the invoices source leaves the revenue sums, and comes back when included.
    <Fact>
    Public Sub Revenue_ExcludedInvoice_LeavesTheSumsUntilIncluded()
        Dim z = Ui.Mark("J33v")
        Dim a = Faktura(z & "a", 1, #9/1/2067#, 100)
        Faktura(z & "b", 1, #9/2/2067#, 250)
        Ui.Run(Sub()
                   Dim trzby = Ui.OpenScreen(Of F_TrzbySkutocnost)(Function(m) m.btnVysleFaVsetky)
                   Obdobie(trzby.eOd, trzby.eDo, 2067)
                   Suma(350D, Bunka(trzby.grTrzby, "2067-09", "Alfa"))
                   Dim fa = Ui.OpenScreen(Of F_FakturyVsetky)(Function(m) m.BarButtonItem25)
                   Obdobie(fa.eOd, fa.eDo, 2067)
                   fa.gwFa.FocusedRowHandle = Riadok(fa.gwFa, "KodFa", a)
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(fa.BarButtonItem1))
                   Ui.Answering(Sub() trzby.BT_obnovit.PerformClick())
                   Suma(250D, Bunka(trzby.grTrzby, "2067-09", "Alfa"))
                   Suma(250D, Bunka(trzby.grTrzby, "Spolu", "Spolu"))
                   Ui.Answering(Sub() fa.eZobrVyl.Checked = True)
                   fa.gwFa.FocusedRowHandle = Riadok(fa.gwFa, "KodFa", a)
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(fa.BarButtonItem2))
                   Ui.Answering(Sub() trzby.BT_obnovit.PerformClick())
                   Suma(350D, Bunka(trzby.grTrzby, "2067-09", "Alfa"))
                   fa.Close()
                   trzby.Close()
               End Sub)
    End Sub

    ' Revenue by period sums the invoices per month and company with totals; the chart holds
    ' the same sums, and Export writes the pivot to an .xlsx file.
    <Fact>
    Public Sub RevenueByPeriod_PivotChartAndExport_HoldTheInvoiceSums()
        Dim z = Ui.Mark("J33")
        Faktura(z & "a", 1, #1/2/2068#, 100)
        Faktura(z & "b", 1, #1/20/2068#, 200, agenda:=11)
        Faktura(z & "c", 2, #2/10/2068#, 400, agenda:=3)
        Faktura(z & "d", 2, #2/11/2068#, 999, agenda:=9)
        Dim subor = IO.Path.Combine(IO.Path.GetTempPath(), z.Replace(" ", "_") & ".xlsx")
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_TrzbySkutocnost)(Function(m) m.btnVysleFaVsetky)
                   Assert.Equal(1, f.TypZobr)
                   Obdobie(f.eOd, f.eDo, 2068)
                   Suma(300D, Bunka(f.grTrzby, "2068-01", "Alfa"))
                   Suma(400D, Bunka(f.grTrzby, "2068-02", "Beta"))
                   Assert.Null(Bunka(f.grTrzby, "2068-02", "Alfa"))
                   Suma(400D, Bunka(f.grTrzby, "2068-02", "Spolu"))
                   Suma(300D, Bunka(f.grTrzby, "Spolu", "Alfa"))
                   Suma(700D, Bunka(f.grTrzby, "Spolu", "Spolu"))
                   Ui.Pump(50)
                   Suma(300D, Bod(f.ChartControl1, "Alfa", "2068-01"))
                   Suma(400D, Bod(f.ChartControl1, "Beta", "2068-02"))
                   Assert.Null(Bod(f.ChartControl1, "Spolu", "2068-01"))
                   Try
                       Ui.Answering(Sub() f.btnExportXls.PerformClick(), subor)
                   Catch ex As ComponentModel.Win32Exception
                       ' the file is written; opening it fails here, where no program is registered for .xlsx
                   End Try
                   f.Close()
               End Sub)
        Dim riadky = MiniExcelLibs.MiniExcel.Query(subor).Cast(Of IDictionary(Of String, Object)).ToList()
        Assert.Equal({"Alfa", "Beta", "Spolu"}, riadky(0).Values.Skip(1).Select(Function(v) CStr(v)).ToArray())
        Dim januar = riadky.Single(Function(r) CStr(r("A")) = "2068-01")
        Assert.Equal(300D, CDec(januar("B")))
        Assert.Equal(700D, CDec(riadky.Last()("D")))
        IO.File.Delete(subor)
    End Sub

    ' Switching the period (week, month, quarter, year) regroups the same invoices.
    <Theory>
    <InlineData(1, "2074-W01", 100, 4)>
    <InlineData(2, "2075-01", 300, 3)>
    <InlineData(3, "2076-Q1", 700, 2)>
    <InlineData(4, "2077", 1500, 1)>
    Public Sub RevenueByPeriod_SwitchPeriod_RegroupsTheSameInvoices(vyber As Integer, riadok As String, sucet As Integer, riadkov As Integer)
        Dim z = Ui.Mark("J33o"), rok = 2073 + vyber
        Faktura(z & "a", 1, New Date(rok, 1, 2), 100)
        Faktura(z & "b", 1, New Date(rok, 1, 20), 200)
        Faktura(z & "c", 1, New Date(rok, 2, 10), 400)
        Faktura(z & "d", 1, New Date(rok, 5, 5), 800)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_TrzbySkutocnost)(Function(m) m.btnVysleFaVsetky)
                   Obdobie(f.eOd, f.eDo, rok)
                   Ui.Answering(Sub() f.eVybObdobia.EditValue = CShort(vyber))
                   Suma(sucet, Bunka(f.grTrzby, riadok, "Alfa"))
                   Assert.Equal(riadkov + 1, Tabulka(f.grTrzby).Rows.Count)
                   Suma(1500D, Bunka(f.grTrzby, "Spolu", "Spolu"))
                   f.Close()
               End Sub)
    End Sub

    ' Revenue by customer (TypZobr 2) and by type (TypZobr 3): the rows are the customers or
    ' the invoice types, the largest sum first, the columns the years.
    <Theory>
    <InlineData(2, 2078, "J33 Veľká", "J33 Malá")>
    <InlineData(3, 2079, "Služby", "Výrobky")>
    Public Sub RevenueByCustomerOrType_RowsLargestFirst(typZobr As Integer, rok As Integer, prvy As String, druhy As String)
        Dim z = Ui.Mark("J33t")
        Faktura(z & "a", 1, New Date(rok, 3, 1), 300, agenda:=1, firma:="J33 Malá")
        Faktura(z & "b", 2, New Date(rok, 4, 1), 100, agenda:=1, firma:="J33 Malá")
        Faktura(z & "c", 1, New Date(rok, 5, 1), 700, agenda:=2, firma:="J33 Veľká")
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_TrzbySkutocnost)(Function(m) If(typZobr = 2, m.BarButtonItem2, m.btnTrzbyPoDruhoch))
                   Assert.Equal(typZobr, f.TypZobr)
                   Obdobie(f.eOd, f.eDo, rok)
                   Assert.Equal({prvy, druhy, "Spolu"}, Tabulka(f.grTrzby).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
                   Suma(700D, Bunka(f.grTrzby, prvy, rok.ToString()))
                   Suma(400D, Bunka(f.grTrzby, druhy, rok.ToString()))
                   Suma(1100D, Bunka(f.grTrzby, "Spolu", "Spolu"))
                   f.Close()
               End Sub)
    End Sub

    ' Revenue compared by years: each year's column sums that year's counted invoices per month;
    ' the chart shows the months in the pivot's order.
    <Fact>
    Public Sub RevenueCompareYears_SumsEachYearByMonth()
        Dim z = Ui.Mark("J34")
        Faktura(z & "a", 1, #6/1/2070#, 120)
        Faktura(z & "b", 2, #6/30/2070#, 80)
        Faktura(z & "c", 1, #6/15/2071#, 500)
        Faktura(z & "d", 1, #6/16/2071#, 50, agenda:=8)
        Faktura(z & "e", 1, #12/1/2070#, 10)
        Faktura(z & "f", 1, #11/1/2071#, 10)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_TrzbyPorPoRokoch)(Function(m) m.btnTrzbyPorPoRokoch)
                   Suma(200D, Bunka(f.grTrzby, "06-jún", "2070"))
                   Suma(500D, Bunka(f.grTrzby, "06-jún", "2071"))
                   GrafPodlaPivotu(f.btnGrafToXls, f.grTrzby, z)
                   f.Close()
               End Sub)
    End Sub
#End Region

#Region "Accounting journal and added value"
    Private Shared Sub Pohyb(spol As Integer, datum As Date, md As String, dal As String, suma As Decimal, Optional refAD As Integer = 100, Optional text As String = Nothing)
        Ui.Sql("insert into T_UctDennik (Spolocnost, Datum, DatZdPln, UMD, UD, Kc, RefAD, SText) values (@p0, @p1, @p1, @p2, @p3, @p4, @p5, @p6)", spol, datum, md, dal, suma, refAD, text)
    End Sub

    ' The journal source lists the period's entries, the last day's to its end, each with its
    ' company, year and month, and the intercompany ones only when asked.
    <Fact>
    Public Sub JournalSource_Period_ListsTheEntries()
        Dim z = Ui.Mark("J35")
        Pohyb(1, #1/1/2072#, "311000", "602000", 100, text:=z)
        Pohyb(2, New Date(2072, 12, 31, 23, 59, 59, 500), "501000", "321000", 40, text:=z)
        Pohyb(1, #6/1/2072#, "311000", "602000", 900, refAD:=2, text:=z)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_UctDennik_Zdroj)(Function(m) m.btnUctDenZdroj)
                   Obdobie(f.eOd, f.eDo, 2072)
                   Assert.Equal(2, f.gwUctDennik.RowCount)
                   Assert.Equal(140D, Enumerable.Range(0, 2).Sum(Function(i) CDec(f.gwUctDennik.GetRowCellValue(i, f.colKc))))
                   Dim posledny = Riadok(f.gwUctDennik, "Kc", 40D)
                   Assert.Equal({"Beta", "2072", "12"}, {f.colSpolSkratka, f.colRok, f.colMesiac}.Select(Function(c) Convert.ToString(f.gwUctDennik.GetRowCellValue(posledny, c))).ToArray())
                   Ui.Answering(Sub() f.eMedziSpol.Checked = True)
                   Assert.Equal(3, f.gwUctDennik.RowCount)
                   f.Close()
               End Sub)
    End Sub

    ' "Vytvoriť plán" adds only the year's missing months (zero plans), keeps the months
    ' already planned, and a plan typed month under month (Return, then Down) is saved; a value
    ' mistyped and dropped with Escape is typed again into the same cell.
    <Fact>
    Public Sub AddedValuePlan_CreateAndEdit_AddsOnlyMissingMonths()
        Ui.Sql("delete from T_PridHodnPlan where Rok = 2013")
        Ui.Sql("insert into T_PridHodnPlan (Rok, Mesiac, PlanVynosy, PlanMatNakl) values (2013, 1, 500, 100), (2013, 7, 700, 200)")
        Dim f As F_PlanPridHodn = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Ui.Run(Sub()
                   f = Ui.OpenScreen(Of F_PlanPridHodn)(Function(m) m.btnPlanPridHodn)
                   Ui.Answering(Sub() f.vpRok.EditValue = "2013")
                   Assert.Equal(2, f.gwPlanPridHodn.RowCount)
                   Ui.Answering(Sub() f.btnVytvAktPlan.PerformClick())
                   Assert.Equal(12, CInt(Ui.Sql("select count(*) from T_PridHodnPlan where Rok = 2013")))
                   Assert.Equal(12, CInt(Ui.Sql("select count(distinct Mesiac) from T_PridHodnPlan where Rok = 2013")))
                   Assert.Equal(500D, CDec(Ui.Sql("select PlanVynosy from T_PridHodnPlan where Rok = 2013 and Mesiac = 1")))
                   Assert.Equal(0D, CDec(Ui.Sql("select PlanVynosy from T_PridHodnPlan where Rok = 2013 and Mesiac = 2")))
                   Ui.Answering(Sub() f.BT_obnovit.PerformClick())
                   Assert.Equal(12, f.gwPlanPridHodn.RowCount)
                   Ui.Answering(Sub() f.btnVytvAktPlan.PerformClick())
                   Assert.Equal(12, CInt(Ui.Sql("select count(*) from T_PridHodnPlan where Rok = 2013")))
                   f.gwPlanPridHodn.FocusedRowHandle = Riadok(f.gwPlanPridHodn, "Mesiac", 1)
                   f.gwPlanPridHodn.FocusedColumn = f.colPlanVynosy
                   Dim bunky = Ui.AllControls(f.grPridHodnPlan).OfType(Of DataGridView)().Single()
                   hotovo = UiInput.Steps(f, Sub()
                                                 Dim jan = bunky.GetCellDisplayRectangle(bunky.CurrentCell.ColumnIndex, bunky.CurrentCell.RowIndex, False)
                                                 UiInput.Click(bunky, New Drawing.Point(jan.X + 5, jan.Y + 5))
                                             End Sub,
                                          Sub() UiInput.Press("1", "2", "0", "0", "0", "Return"),
                                          Sub() UiInput.Press("Down", "8", "0", "0", "0", "Return"),
                                          Sub() UiInput.Press("Down", "9", "1", "Escape"),
                                          Sub() UiInput.Press("9", "5", "0", "0", "Return"),
                                          Sub() Ui.Answering(Sub() f.btnUlozit.PerformClick()))
               End Sub)
        Assert.True(hotovo.WaitOne(20000))
        Ui.Run(Sub() f.Close())
        Assert.Equal({12000D, 8000D, 9500D, 0D, 0D}, Enumerable.Range(1, 5).Select(Function(m) CDec(Ui.Sql("select PlanVynosy from T_PridHodnPlan where Rok = 2013 and Mesiac = @p0", m))).ToArray())
    End Sub

    ' Without a year no plan is made; the user is told to choose one.
    <Fact>
    Public Sub AddedValuePlan_NoYear_AddsNothing()
        Dim pred = CInt(Ui.Sql("select count(*) from T_PridHodnPlan"))
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_PlanPridHodn)(Function(m) m.btnPlanPridHodn)
                   Ui.Answering(Sub() f.vpRok.EditValue = Nothing)
                   Dim shown = Ui.Answering(Sub() f.btnVytvAktPlan.PerformClick(), "OK")
                   Assert.Contains("Vyberte rok.", shown(0))
                   f.Close()
               End Sub)
        Assert.Equal(pred, CInt(Ui.Sql("select count(*) from T_PridHodnPlan")))
    End Sub

    ' Actual added value (revenues less material from the journal, intercompany entries left
    ' out) beside the plan, month by month and cumulated; a zero plan leaves the percentage empty,
    ' and the months after the chosen one show no actual values.
    <Fact>
    Public Sub AddedValueByMonth_ActualVsPlan_PerMonthAndCumulated()
        Ui.Sql("delete from T_PridHodnPlan where Rok = 2014")
        Ui.Sql("insert into T_PridHodnPlan (Rok, Mesiac, PlanVynosy, PlanMatNakl) values (2014, 1, 1000, 400), (2014, 2, 500, 500), (2014, 3, 100, 0)")
        Pohyb(1, #1/10/2014#, "311000", "602000", 900)
        Pohyb(2, #1/11/2014#, "501000", "321000", 300)
        Pohyb(1, #1/12/2014#, "311000", "602000", 5000, refAD:=2)
        Pohyb(1, #2/3/2014#, "311000", "602000", 50)
        Pohyb(1, #3/3/2014#, "311000", "602000", 70)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_PridHodnPoMesiacoch)(Function(m) m.btnPridanaHodnota)
                   Ui.Answering(Sub()
                                    f.vpRok.EditValue = "2014"
                                    f.vpMesiac.EditValue = "2"
                                End Sub)
                   Dim gw = f.gwPridHodnMes
                   Dim jan = Riadok(gw, "Mesiac", 1), feb = Riadok(gw, "Mesiac", 2), mar = Riadok(gw, "Mesiac", 3)
                   Assert.Equal(600D, CDec(gw.GetRowCellValue(jan, f.colSkutPridHodn)))
                   Assert.Equal(100D, CDec(gw.GetRowCellValue(jan, f.colPridHodnPerc)))
                   Assert.Equal(50D, CDec(gw.GetRowCellValue(feb, f.colSkutPridHodn)))
                   Assert.True(IsDBNull(gw.GetRowCellValue(feb, f.colPridHodnPerc)))
                   Assert.Equal("", gw.GetRowCellDisplayText(feb, f.colPridHodnPerc))
                   Assert.True(IsDBNull(gw.GetRowCellValue(mar, f.colSkutPridHodn)))
                   Assert.Equal(100D, CDec(gw.GetRowCellValue(mar, f.colPlanVynosy)))
                   Dim kum = f.GridView1
                   Assert.Equal(650D, CDec(kum.GetRowCellValue(Riadok(kum, "Mesiac", 2), "SkutPridHodn")))
                   Assert.Equal(600D, CDec(kum.GetRowCellValue(Riadok(kum, "Mesiac", 2), "PlanPridHodn")))
                   Ui.Pump(50)
                   Dim skut = f.ChartControl1.Series.Cast(Of DevExpress.XtraCharts.Series).Single(Function(s) s.ValueDataMembersSerializable = "SkutPridHodn")
                   Assert.Equal({600.0, 50.0}, skut.Points.Select(Function(p) p.Value).ToArray())
                   f.Close()
               End Sub)
    End Sub
#End Region

End Class
