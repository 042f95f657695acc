''' <summary>
''' Orders, revenue, the accounting journal and added value (J27-J37): the rows are written into the
''' program's tables, and the forms, opened as F_Main opens them, show what their views, pivots
''' and charts compute from them. Each test uses years of its own, so rows of other tests stay out.
''' </summary>
Public Class FinanceTests

#Region "Helpers"
    Private Shared Function Znacka(job As String) As String
        Return job & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>An invoice of company spol (1 Alfa, 2 Beta) for the partner refAD; returns its KodFa.</summary>
    Private Shared Function Faktura(cislo As String, spol As Integer, datum As Date, suma As Decimal, Optional agenda As Integer = 1,
                                    Optional refAD As Integer = 100, Optional zakazka As String = Nothing, Optional storno As Date? = Nothing) As Long
        Ui.Sql("insert into T_Fa (Cislo, Spol, Agenda, Datum, DatZdPln, Kc0, KcDPH1, RefAD, Firma, CisloZak, DatStorn, VylucitZFa) values (@p0, @p1, @p2, @p3, @p3, @p4, @p5, @p6, @p0, @p7, @p8, 0)",
               cislo, spol, agenda, datum, suma, suma / 5, refAD, zakazka, If(storno.HasValue, CObj(storno.Value), Nothing))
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

    ''' <summary>Ui.Run in the program's Slovak culture (Control.Invoke runs the action in the calling thread's culture).</summary>
    Private Shared Sub Spusti(action As Action)
        Ui.Run(Sub()
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sk-SK")
                   action()
               End Sub)
    End Sub

    ''' <summary>A pivot cell or chart point holds the expected sum.</summary>
    Private Shared Sub Suma(expected As Decimal, actual As Decimal?)
        Assert.True(actual.HasValue AndAlso actual.Value = expected, $"expected {expected}, got {If(actual.HasValue, actual.Value.ToString(), "empty")}")
    End Sub

    Private Shared Sub Klik(item As DevExpress.XtraBars.BarItem)
        Assert.True(item.Enabled, item.Caption)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("OnItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {Nothing})
    End Sub

    ''' <summary>Opens a form through its ribbon item as a new MDI tab (an earlier copy is closed first).</summary>
    Private Shared Function Otvor(Of T As Form)(item As Func(Of F_Main, DevExpress.XtraBars.BarItem)) As T
        Dim main = Ui.Main()
        For Each old In Application.OpenForms.OfType(Of T)().ToList()
            old.Close()
        Next
        Obsluz(Sub() Klik(item(main)))
        Dim f = Ui.OpenForm(Of T)()
        Assert.NotNull(f)
        Assert.Same(main, f.MdiParent)
        Return f
    End Function

    ''' <summary>
    ''' Runs the action and answers each modal window it opens: a message box with the next answer's
    ''' button, a file dialog with the next answer as the file name. Fails on an error window.
    ''' </summary>
    Private Shared Function Obsluz(action As Action, ParamArray answers As String()) As List(Of String)
        Dim shown As New List(Of String), chyby As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim seen As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 30}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Visible OrElse Not f.Modal OrElse seen.Contains(f) Then Continue For
                    If TypeOf f Is F_InfoOkno Then
                        seen.Add(f)
                        chyby.Add(DirectCast(f, F_InfoOkno).InfoText)
                        f.Close()
                        Continue For
                    End If
                    If pending.Count = 0 Then
                        seen.Add(f)
                        chyby.Add("Not expected: " & String.Join(vbLf, Ui.AllControls(f).Select(Function(c) c.Text)))
                        f.Close()
                        Continue For
                    End If
                    Dim nazov = Ui.AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    Dim text = If(nazov Is Nothing, pending.Peek(), "Save")
                    Dim button = Ui.AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
                    If button Is Nothing Then Continue For
                    seen.Add(f)
                    If nazov IsNot Nothing Then nazov.Text = pending.Peek()
                    pending.Dequeue()
                    shown.Add(String.Join(vbLf, Ui.AllControls(f).Select(Function(c) c.Text)))
                    button.PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
            Ui.Pump(50)
        Finally
            timer.Stop()
        End Try
        Assert.True(chyby.Count = 0, String.Join(vbLf, chyby))
        Assert.True(pending.Count = 0, "Not asked: " & String.Join(", ", pending))
        Return shown
    End Function

    ''' <summary>Sets a later period as a user types both dates (each change reloads): the end first, so Od never passes Do.</summary>
    Private Shared Sub Obdobie(od As DevExpress.XtraEditors.DateEdit, [do] As DevExpress.XtraEditors.DateEdit, rok As Integer)
        Obsluz(Sub()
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
        Dim col = t.Columns.Cast(Of DataColumn).LastOrDefault(Function(c) c.Caption = stlpec)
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

    Private Shared Function Riadok(gw As DevExpress.XtraGrid.Views.Grid.GridView, pole As String, hodnota As Object) As Integer
        Dim h = gw.LocateByValue(pole, hodnota)
        Assert.True(h >= 0, pole & " " & Convert.ToString(hodnota) & " not shown")
        Return h
    End Function
#End Region

#Region "Orders (J27-J31)"
    ' J27: the orders source lists received and sent orders of the period, cancelled and
    ' intercompany ones only when asked.
    <Fact>
    Public Sub OrdersSource_Filters_ShowTheChosenOrders()
        Dim z = Znacka("J27")
        Dim dosla = Objednavka(z & "a", 1, #3/5/2061#, 100)
        Dim vysla = Objednavka(z & "b", 1, #3/6/2061#, 200, relTPObj:=2)
        Dim storno = Objednavka(z & "c", 2, #3/7/2061#, 300, storno:=#3/8/2061#)
        Dim medzi = Objednavka(z & "d", 1, #3/9/2061#, 400, refAD:=2)
        Spusti(Sub()
                   Dim f = Otvor(Of F_ObjZdroj)(Function(m) m.btmObjednavkyZdroj)
                   Obdobie(f.eOd, f.eDo, 2061)
                   Dim kody = Function() Enumerable.Range(0, f.gwObjednavky.RowCount).Select(Function(i) CLng(f.gwObjednavky.GetRowCellValue(i, "KodObj"))).OrderBy(Function(k) k).ToArray()
                   Assert.Equal({dosla}, kody())
                   Obsluz(Sub() f.eVysleObj.Checked = True)
                   Assert.Equal({dosla, vysla}, kody())
                   Obsluz(Sub() f.eDosleObj.Checked = False)
                   Assert.Equal({vysla}, kody())
                   Obsluz(Sub()
                              f.eDosleObj.Checked = True
                              f.eStornovane.Checked = True
                              f.eMedziZav.Checked = True
                          End Sub)
                   Assert.Equal({dosla, vysla, storno, medzi}, kody())
                   f.Close()
               End Sub)
    End Sub

    ' J28: orders by period (TypZobr 1) sum the received orders per month and company, the chart
    ' holds the same sums; by customer (TypZobr 2) the rows are the customers, largest first.
    <Fact>
    Public Sub OrdersActual_ByPeriodAndByCustomer_SumsTheOrders()
        Dim z = Znacka("J28")
        Objednavka(z & "a", 1, #4/5/2062#, 100, firma:=z & " Malá")
        Objednavka(z & "b", 1, #4/20/2062#, 150, firma:=z & " Veľká")
        Objednavka(z & "c", 2, #5/2/2062#, 700, firma:=z & " Veľká")
        Objednavka(z & "d", 1, #5/3/2062#, 999, relTPObj:=2, firma:=z & " Malá")
        Spusti(Sub()
                   Dim f = Otvor(Of F_ObjSkutocnost)(Function(m) m.btmObjPoObd)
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

                   f = Otvor(Of F_ObjSkutocnost)(Function(m) m.BarButtonItem22)
                   Assert.Equal(2, f.TypZobr)
                   Obdobie(f.eOd, f.eDo, 2062)
                   Dim t = Tabulka(f.grObj)
                   Assert.Equal({z & " Veľká", z & " Malá", "Grand Total"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
                   Suma(850D, Bunka(f.grObj, z & " Veľká", "Grand Total"))
                   f.Close()
               End Sub)
    End Sub

    ' J29: orders compared by years: the month rows of each year's column sum that year's received orders.
    <Fact>
    Public Sub OrdersCompareYears_SumsEachYearByMonth()
        Dim z = Znacka("J29")
        Objednavka(z & "a", 1, #6/1/2063#, 120)
        Objednavka(z & "b", 2, #6/30/2063#, 80)
        Objednavka(z & "c", 1, #6/15/2064#, 500)
        Objednavka(z & "d", 1, #6/16/2064#, 50, storno:=#6/17/2064#)
        Spusti(Sub()
                   Dim f = Otvor(Of F_ObjPorRokov)(Function(m) m.btnObjPorRokov)
                   Suma(200D, Bunka(f.grObj, "06-jún", "2063"))
                   Suma(500D, Bunka(f.grObj, "06-jún", "2064"))
                   f.Close()
               End Sub)
    End Sub

    ' J30: the incoming orders evaluation sums the received orders of the period per month and company.
    <Fact>
    Public Sub IncomingOrdersEvaluation_SumsPerMonthAndCompany()
        Dim z = Znacka("J30")
        Objednavka(z & "a", 1, #7/1/2065#, 300)
        Objednavka(z & "b", 1, #7/2/2065#, 30)
        Objednavka(z & "c", 2, #8/1/2065#, 45)
        Spusti(Sub()
                   Dim f = Otvor(Of F_ObjD_Vyhodnotenie)(Function(m) m.ObjDVyhodnotenie)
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

    ' J31: the margin table takes the invoices of each order less its production costs, and the
    ' average hourly rate over the production hours; an order with no hours has no rate (no
    ' division by zero). Zobraziť opens the order's detail with its invoices and profit.
    <Fact>
    Public Sub IncomingOrdersTable_MarginAndRate_AndDetail()
        Dim z = Znacka("J31")
        Dim zakA = "A" & z.Substring(4), zakB = "B" & z.Substring(4)
        Dim objA = Objednavka(z & "a", 1, #2/10/2012#, 1000, zakazka:=zakA)
        Dim objB = Objednavka(z & "b", 1, #2/11/2012#, 500, zakazka:=zakB)
        Faktura(z & "fa1", 1, #3/1/2012#, 600, zakazka:=zakA)
        Faktura(z & "fa2", 1, #3/20/2012#, 400, zakazka:=zakA)
        Faktura(z & "fb", 1, #3/2/2012#, 300, zakazka:=zakB)
        Odvod(zakA, 200, 20)
        Odvod(zakB, 100, 0)
        Spusti(Sub()
                   Dim f = Otvor(Of F_ObjD_Vyh_Tabulka)(Function(m) m.btmObjDVyhTabulka)
                   Obsluz(Sub()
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

                   f.gwObjD.FocusedRowHandle = Riadok(f.gwObjD, "KodObj", objA)
                   Obsluz(Sub() f.B_zobrazit.PerformClick())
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

End Class
