''' <summary>
''' The imports of F_Import (Nastavenia › Importy) over the stand-ins of the accounting
''' databases (Pohoda1, Pohoda2) and the production database (TPV2000), and the welding machines.
''' Each test keeps to its own years, numbers and machine dates, since all tests share one
''' database.
''' </summary>
Public Class ImportTests

#Region "Helpers"
    ''' <summary>The connection rows of a year: company 1 reads the catalog katalog1, company 2 katalog2.</summary>
    Private Shared Sub Pripojenie(rok As Integer, Optional katalog1 As String = "Pohoda1", Optional katalog2 As String = "Pohoda2")
        Ui.Sql("delete from T_Cis_PripRet where Rok = @p0", rok)
        For Each spol In {1, 2}
            Ui.Sql("insert into T_Cis_PripRet (Spol, Rok, PripRetazec, Aktual, Import) values (@p0, @p1, @p2, 0, 1)", spol, rok,
                   Ui.ConnString.Replace("Initial Catalog=ObdeBex", "Initial Catalog=" & If(spol = 1, katalog1, katalog2)))
        Next
    End Sub

    Private Shared Sub Faktura(katalog As String, cislo As String, datum As Date, kc0 As Decimal)
        Ui.Sql("insert into " & katalog & ".dbo.FA (Cislo, Datum, DatUcP, DatZdPln, Kc0, Kc1, KcDPH1, Firma, RefAD) values (@p0, @p1, @p1, @p1, @p2, 1000, 200, N'Odberateľ', 7)", cislo, datum, kc0)
    End Sub

    Private Shared Sub Pohyb(katalog As String, cislo As String, datum As Date, kc As Decimal, Optional refAD As Integer = 7)
        Ui.Sql("insert into " & katalog & ".dbo.pUD (Datum, DatZdPln, Cislo, SText, UMD, UD, Kc, RefAD, Firma) values (@p0, @p0, @p1, 'Tržba', '311000', '601000', @p2, @p3, 'Odberateľ')", datum, cislo, kc, refAD)
    End Sub

    Private Shared Sub Objednavka(katalog As String, cislo As String, datum As Date, kc0 As Decimal, Optional relTPObj As Integer = 1)
        Ui.Sql("insert into " & katalog & ".dbo.Obj (RelTPObj, Cislo, CisloZak, Datum, Kc0, Firma, RefAD, BDodano) values (@p0, @p1, @p1, @p2, @p3, N'Odberateľ', 7, 0)", relTPObj, cislo, datum, kc0)
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|" (numbers without trailing zeros, times as yyyy-MM-dd HH:mm:ss).</summary>
    Private Shared Function Riadky(sql As String, ParamArray values As Object()) As String()
        Dim t As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, Ui.ConnString)
            For i = 0 To values.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            da.Fill(t)
        End Using
        Dim inv = Globalization.CultureInfo.InvariantCulture
        Return t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(
            Function(v) If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd HH:mm:ss", inv),
                           If(TypeOf v Is Decimal OrElse TypeOf v Is Double, Convert.ToDecimal(v).ToString("0.####", inv), Convert.ToString(v, inv)))))).ToArray()
    End Function

    ''' <summary>
    ''' Opens F_Import from the ribbon as F_Main does (a modal window), chooses the year, runs the
    ''' action in it and closes it. Returns the texts of the windows the action opened, an error
    ''' window's as "Chyba: " and its text.
    ''' </summary>
    Private Shared Function VImporte(rok As String, tlacidlo As Func(Of F_Import, DevExpress.XtraEditors.SimpleButton), ParamArray odpovede As String()) As List(Of String)
        Dim okna As List(Of String) = Nothing
        Dim chyby As New List(Of String)
        Ui.Run(Sub()
                   Ui.Answering(Sub() UiRibbon.Click(Ui.Main().btnImport),
                                Ui.InDialog(Of F_Import)(Sub(f)
                                                             Try
                                                                 f.vpRok.EditValue = rok
                                                                 okna = Ui.Answering(Sub() tlacidlo(f).PerformClick(), odpovede, errors:=chyby)
                                                             Finally
                                                                 f.Close()
                                                             End Try
                                                         End Sub))
               End Sub)
        Return okna.Concat(chyby.Select(Function(c) "Chyba: " & c)).ToList()
    End Function

    Private Shared Sub BezChyby(okna As List(Of String))
        Assert.True(Not okna.Any(Function(o) o.StartsWith("Chyba: ")), String.Join(vbLf, okna))
    End Sub

    Private Shared Function Zamknute() As Boolean
        Return CBool(Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0"))
    End Function

    ''' <summary>Opens the welding-machine data set from the ribbon and the view of one of its navigation links.</summary>
    Private Shared Function Zostava(Of T As Form)(odkaz As String) As T
        Dim f = Ui.OpenScreen(Of F_DatovaZostava)(Function(m) m.btmDatovaZostavaZvaracka)
        Ui.Answering(Sub() Ui.AllControls(f).OfType(Of Button)().Single(Function(b) b.Text = odkaz).PerformClick())
        Return f.SplitContainerControl1.Panel2.Controls.OfType(Of T)().Single()
    End Function

    ''' <summary>The pivot's cell in the row whose headers start with the given texts, in the column with the given caption.</summary>
    Private Shared Function Bunka(p As DevExpress.XtraPivotGrid.PivotGridControl, stlpec As String, ParamArray riadok As String()) As Object
        Dim t = CType(GetType(DevExpress.XtraPivotGrid.PivotGridControl).GetMethod("ShownTable", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p, Nothing), DataTable)
        Dim col = t.Columns.Cast(Of DataColumn).Last(Function(c) c.Caption = stlpec)
        Dim row = t.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) riadok.Select(Function(h, i) Convert.ToString(r(i)) = h).All(Function(b) b))
        Assert.True(row IsNot Nothing, String.Join("/", riadok) & " not shown in: " & String.Join(vbLf, t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" | ", r.ItemArray))))
        Return row(col)
    End Function
#End Region

#Region "Imports"
    ' The invoices of the chosen year come from both companies' databases into T_Fa, with the
    ' invoice type found from the number series; the year's old rows go, other years stay.
    <Fact>
    Public Sub ImportTrzby_ChosenYear_CopiesInvoicesOfBothCompanies()
        Dim z = Ui.Mark()
        Pripojenie(2021)
        Ui.Sql("insert into T_Cis_CisRadyFa (Spol, Rok, TextKod, Agenda) values (1, 2021, '71', 2)")
        Faktura("Pohoda1", "FV71" & z, #3/10/2021#, 0)
        Faktura("Pohoda1", "FV71" & z & "x", #12/31/2020#, 0)
        Faktura("Pohoda2", "FB99" & z, #6/1/2021#, 500)
        Ui.Sql("insert into T_Fa (Cislo, Spol, DatZdPln) values (@p0, 1, '2021-01-05'), (@p1, 1, '2020-01-05')", "stare" & z, "ine" & z)
        Ui.Sql("update T_CasAktualizacie set Fakt = null where KodAkt = 0")

        BezChyby(VImporte("2021", Function(f) f.btnImportTrzby))

        Assert.Equal({"FB99" & z & "|2||1700", "FV71" & z & "|1|Služby|1200", "ine" & z & "|1||0"},
                     Riadky("select Cislo, Spol, DruhAgendy, SpoluSDph from V_Fa where Cislo like @p0 order by Cislo", "%" & z & "%"))
        Assert.NotEqual(DBNull.Value, Ui.Sql("select Fakt from T_CasAktualizacie where KodAkt = 0"))
        Assert.False(Zamknute())
    End Sub

    ' The journal entries of the chosen year come from both companies into T_UctDennik, under a
    ' progress caption that names the journal and is hidden at the end; the journal view marks the
    ' entries between the two companies.
    <Fact>
    Public Sub ImportUctDennik_ChosenYear_CopiesJournalOfBothCompanies()
        Dim z = Ui.Mark()
        Pripojenie(2022)
        Pohyb("Pohoda1", "UD" & z, #2/3/2022#, 250)
        Pohyb("Pohoda1", "UD" & z, #12/31/2021#, 999)
        Pohyb("Pohoda2", "UD" & z, #5/5/2022#, 75, refAD:=1119)
        Ui.Sql("update T_CasAktualizacie set UctDennik = null where KodAkt = 0")

        BezChyby(VImporte("2022", Function(f) f.btmImpUctDennik))
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Assert.StartsWith("Import účtovného denníka pre rok: 2022", m.eProgress.Caption)
                   ' the progress bar and its caption leave the status bar when the import ends
                   Assert.False(m.RibbonStatusBar.Items.OfType(Of ToolStripControlHost)().Single(Function(v) v.Tag Is m.eProgress).Control.Visible)
               End Sub)

        Assert.Equal({"1|250|0|601000", "2|75|1|601000"}, Riadky("select Spolocnost, Kc, MedziSpol, UD from V_UctDennik where Cislo = @p0 order by Spolocnost", "UD" & z))
        Assert.NotEqual(DBNull.Value, Ui.Sql("select UctDennik from T_CasAktualizacie where KodAkt = 0"))
        Assert.False(Zamknute())
    End Sub

    ' The orders of every year that has a connection row come from both companies into T_Obj,
    ' which is built again (orders typed in by hand and years without a connection stay out).
    <Fact>
    Public Sub ImportObjednavok_YearsWithConnection_RebuildOrders()
        Dim z = Ui.Mark()
        Pripojenie(2024)
        Ui.Sql("delete from T_Cis_PripRet where Rok = 2098")
        Objednavka("Pohoda1", "OA" & z, #4/2/2024#, 1000)
        Objednavka("Pohoda2", "OB" & z, #5/5/2024#, 300, relTPObj:=2)
        Objednavka("Pohoda1", "OC" & z, #1/1/2098#, 50)
        Ui.Sql("insert into T_Obj (Cislo, Spol, Datum) values (@p0, 1, '2024-01-01')", "OX" & z)

        BezChyby(VImporte("2024", Function(f) f.btnImportObj))

        Assert.Equal({"OA" & z & "|1|1|1000|2024-04|04-apr", "OB" & z & "|2|2|300|2024-05|05-máj"},
                     Riadky("select Cislo, Spol, RelTPObj, SpoluBezDPH, DatumRokMes, Mesiac from T_Obj where Cislo like @p0 order by Cislo", "%" & z))
    End Sub

    ' Production data from TPV2000: the job becomes an order with its production orders,
    ' planned and reported operations and the workplace.
    <Fact>
    Public Sub ImportVyroba_CopiesJobsOperationsAndWorkplaces()
        Dim z = Ui.Mark(), k = 4101
        Ui.Sql("insert into TPV2000.dbo.zakazky (klic_zakazky, id_zakazky, stav_zakazky, objednavka, popis_zakazky, termin_zakazky) values (@p0, @p1, 'A', @p2, N'Rám', '2024-09-30')", k, "J41-" & z, "OBJ" & z)
        Ui.Sql("insert into TPV2000.dbo.polozky (klic_polozky, cislo_polozky, nazev_polozky) values (@p0, 'DIEL-41', N'Rám zváraný')", k)
        Ui.Sql("insert into TPV2000.dbo.vyrobni_prikazy (klic_vp, id_vp, stav_vp, klic_zakazky, klic_polozky, ks_plan) values (@p0, @p1, 'R', @p0, @p0, 5)", k, "VP" & z)
        Ui.Sql("insert into TPV2000.dbo.pracoviste (klic_pracoviste, cislo_pracoviste, nazev_pracoviste, hod_naklady) values (@p0, @p1, N'Zváranie J41', 30)", k, "W" & k)
        Ui.Sql("insert into TPV2000.dbo.pracovnici (klic_pracovnika, jmeno_pracovnika) values (@p0, N'Kováč')", k)
        Ui.Sql("insert into TPV2000.dbo.operace_vp (klic_vp_oper, klic_vp, cislo_operace, popis_operace, klic_pracoviste, cas_oper_plan, cena_oper_plan) values (@p0, @p0, 10, N'Zvariť', @p0, 2, 60)", k)
        Ui.Sql("insert into TPV2000.dbo.odvody (klic_vp_oper, klic_pracovnika, mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, datum_tran, createdate) values (@p0, @p0, 5, 1.5, 45, '2024-09-10', '2024-09-10')", k)

        BezChyby(VImporte("2024", Function(f) f.btnImportKalk))

        Dim id = "J41-" & z
        Assert.Equal({"OBJ" & z & "|2|60|1.5|45"}, Riadky("select Ucet, Hod, MzdyN, Hods, MzdyS from T_Prikazy where Prikaz = @p0", id))
        Assert.Equal({"VP" & z & "|Rám zváraný"}, Riadky("select ip, naz from T_Postupy where prikaz = @p0", id))
        Assert.Equal({"10|W" & k}, Riadky("select Co, Pr from T_Operacie where Prikaz = @p0", id))
        Assert.Equal({"Kováč|5"}, Riadky("select Prac, Kss from T_OperacieOdpis where Prikaz = @p0 and Program = 1", id))
        Assert.Equal(30D, CDec(Ui.Sql("select tp from T_Kalk_Pracoviska where pr = @p0", "W" & k)))
        Assert.NotEqual(DBNull.Value, Ui.Sql("select Kalk from T_CasAktualizacie where KodAkt = 0"))
    End Sub

    ' Two workplaces with one number make a later statement of the import fail: the reported
    ' operations it had already read again stay as they were.
    <Fact>
    Public Sub ImportVyroba_LaterStatementFails_EarlierTablesKept()
        Dim z = Ui.Mark()
        Ui.Sql("insert into T_TPV2000_OdvOper_Full (klic_zakazky, id_zakazky, stav_zakazky, objednavka) values (4801, @p0, 'A', 'OBJ')", z)
        Ui.Sql("insert into TPV2000.dbo.pracoviste (klic_pracoviste, cislo_pracoviste, nazev_pracoviste, hod_naklady) values (4801, @p0, N'Lis A', 50), (4802, @p0, N'Lis B', 60)", "D" & z)
        Try
            Assert.Contains(VImporte("2024", Function(f) f.btnImportKalk), Function(o) o.StartsWith("Chyba: "))
        Finally
            Ui.Sql("delete from TPV2000.dbo.pracoviste where cislo_pracoviste = @p0", "D" & z)
        End Try
        Assert.Equal(1, Ui.Sql("select count(*) from T_TPV2000_OdvOper_Full where id_zakazky = @p0", z))
    End Sub

    ' "import everything" runs the orders, the invoices and the journal of the year, not the
    ' production data.
    <Fact>
    Public Sub ImportVsetko_RunsOrdersInvoicesAndJournal_NotProduction()
        Dim z = Ui.Mark()
        Pripojenie(2019)
        Faktura("Pohoda1", "FA" & z, #7/7/2019#, 10)
        Pohyb("Pohoda1", "UD" & z, #7/7/2019#, 20)
        Objednavka("Pohoda1", "OB" & z, #7/7/2019#, 30)
        Ui.Sql("update T_CasAktualizacie set Kalk = null where KodAkt = 0")

        BezChyby(VImporte("2019", Function(f) f.btnImportVsetko))

        Assert.Equal(1, Ui.Sql("select count(*) from T_Fa where Cislo = @p0", "FA" & z))
        Assert.Equal(1, Ui.Sql("select count(*) from T_UctDennik where Cislo = @p0", "UD" & z))
        Assert.Equal(1, Ui.Sql("select count(*) from T_Obj where Cislo = @p0", "OB" & z))
        Assert.Equal(DBNull.Value, Ui.Sql("select Kalk from T_CasAktualizacie where KodAkt = 0"))
    End Sub

    Private Shared klic As Integer = 5000

    ' Rule: importing again replaces the rows with the source's current ones, never doubles them.
    <Theory>
    <InlineData("Trzby", "update Pohoda1.dbo.FA set Kc0 = 300 where Cislo = @p0", "select sum(Kc0) from T_Fa where Cislo = @p0")>
    <InlineData("UctDennik", "update Pohoda1.dbo.pUD set Kc = 300 where Cislo = @p0", "select sum(Kc) from T_UctDennik where Cislo = @p0")>
    <InlineData("Obj", "update Pohoda1.dbo.Obj set Kc0 = 300 where Cislo = @p0", "select sum(Kc0) from T_Obj where Cislo = @p0")>
    <InlineData("Vyroba", "update TPV2000.dbo.pracoviste set hod_naklady = 300 where cislo_pracoviste = @p0", "select sum(tp) from T_Kalk_Pracoviska where pr = @p0")>
    Public Sub Import_Repeated_ReplacesRows(import As String, zmena As String, vysledok As String)
        Dim z = "R" & Ui.Mark()
        Pripojenie(2016)
        Faktura("Pohoda1", z, #8/8/2016#, 100)
        Pohyb("Pohoda1", z, #8/8/2016#, 100)
        Objednavka("Pohoda1", z, #8/8/2016#, 100)
        Ui.Sql("insert into TPV2000.dbo.pracoviste (klic_pracoviste, cislo_pracoviste, nazev_pracoviste, hod_naklady) values (@p0, @p1, N'Lis', 100)", Threading.Interlocked.Increment(klic), z)
        Dim tlacidlo As Func(Of F_Import, DevExpress.XtraEditors.SimpleButton) =
            Function(f) If(import = "Trzby", f.btnImportTrzby, If(import = "UctDennik", f.btmImpUctDennik, If(import = "Obj", f.btnImportObj, f.btnImportKalk)))
        BezChyby(VImporte("2016", tlacidlo))
        Ui.Sql(zmena, z)
        BezChyby(VImporte("2016", tlacidlo))
        Assert.Equal(300D, CDec(Ui.Sql(vysledok, z)))
    End Sub

    ' Rule: a year without its own connection row reads through the previous year's; with
    ' neither, nothing is imported and the user is told.
    <Theory>
    <InlineData(2023, True)>
    <InlineData(2014, False)>
    Public Sub ImportTrzby_YearWithoutConnection_UsesPreviousYearOnly(rok As Integer, importovane As Boolean)
        Dim z = Ui.Mark()
        Pripojenie(2022)
        Ui.Sql("delete from T_Cis_PripRet where Rok = @p0", rok)
        Faktura("Pohoda1", "FP" & z, New Date(rok, 2, 2), 10)
        Dim okna = VImporte(rok.ToString(), Function(f) f.btnImportTrzby, If(importovane, New String() {}, {"OK"}))
        Assert.Equal(If(importovane, 1, 0), Ui.Sql("select count(*) from T_Fa where Cislo = @p0", "FP" & z))
        Assert.Equal(Not importovane, okna.Any(Function(o) o.Contains("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Alfa s.r.o.")))
        Assert.False(Zamknute())
    End Sub

    ' Rule: while another import holds the lock in T_Cis_Ini, the journal import asks first;
    ' declining leaves the year's rows and the other run's lock alone.
    <Fact>
    Public Sub ImportUctDennik_WhileAnotherImportRuns_IsRefused()
        Dim z = Ui.Mark()
        Pripojenie(2017)
        Pohyb("Pohoda1", "NE" & z, #3/3/2017#, 10)
        Ui.Sql("insert into T_UctDennik (Spolocnost, Cislo, Datum, Kc) values (1, @p0, '2017-01-01', 5)", "ST" & z)
        Dim admin = Ui.Sql("select KodUziv from T_Uzivatelia where Login = 'admin'")
        Ui.Sql("update T_Cis_Ini set BeziImport = 1, KtoImport = @p0, KedyImport = getdate(), PCImport = 'iné PC' where KodCisIni = 0", admin)
        Try
            Dim okna = VImporte("2017", Function(f) f.btmImpUctDennik, "No")
            Assert.Contains("Už beží nejaký import", okna.Single())
            Assert.Equal(0, Ui.Sql("select count(*) from T_UctDennik where Cislo = @p0", "NE" & z))
            Assert.Equal(1, Ui.Sql("select count(*) from T_UctDennik where Cislo = @p0", "ST" & z))
            Assert.True(Zamknute())
            Assert.Equal("iné PC", Ui.Sql("select PCImport from T_Cis_Ini where KodCisIni = 0"))
        Finally
            Ui.Sql("update T_Cis_Ini set BeziImport = 0, KtoImport = null, KedyImport = null, PCImport = null where KodCisIni = 0")
        End Try
    End Sub

    ' Rule: when the first company's database fails, the error is shown and the lock is
    ' released; the run is undone, so the year's old rows stay and the second company's are
    ' not added.
    <Theory>
    <InlineData("Trzby", "T_Fa")>
    <InlineData("UctDennik", "T_UctDennik")>
    Public Sub Import_FirstCompanyFails_ShowsErrorAndReleasesLock(import As String, tabulka As String)
        Dim z = Ui.Mark()
        Pripojenie(2018, katalog1:="TPV2000")
        Try
            Faktura("Pohoda2", "CH" & z, #4/4/2018#, 10)
            Pohyb("Pohoda2", "CH" & z, #4/4/2018#, 10)
            Ui.Sql("insert into T_Fa (Cislo, Spol, DatZdPln) values (@p0, 2, '2018-01-05')", "ST" & z)
            Ui.Sql("insert into T_UctDennik (Spolocnost, Cislo, Datum, Kc) values (2, @p0, '2018-01-01', 5)", "ST" & z)
            Dim okna = VImporte("2018", Function(f) If(import = "Trzby", f.btnImportTrzby, f.btmImpUctDennik))
            Assert.True(okna.Any(Function(o) o.StartsWith("Chyba: ")), String.Join(vbLf, okna))
            Assert.False(Zamknute())
            Assert.Equal(0, Ui.Sql("select count(*) from " & tabulka & " where Cislo = @p0", "CH" & z))
            Assert.Equal(1, Ui.Sql("select count(*) from " & tabulka & " where Cislo = @p0", "ST" & z))
        Finally
            Ui.Sql("delete from T_Cis_PripRet where Rok = 2018")
        End Try
    End Sub

    ' Rule: when the second company's database fails, the whole run is undone: the year's
    ' invoices stay as they were, the first company's new ones are not added, and the last
    ' import time that the invoice screens show is not moved.
    <Fact>
    Public Sub ImportTrzby_SecondCompanyFails_KeepsLastImportTime()
        Dim z = Ui.Mark()
        Pripojenie(2011, katalog2:="TPV2000")
        Try
            Faktura("Pohoda1", "DR" & z, #4/4/2011#, 10)
            Ui.Sql("insert into T_Fa (Cislo, Spol, DatZdPln) values (@p0, 2, '2011-01-05')", "ST" & z)
            Ui.Sql("update T_CasAktualizacie set Fakt = null where KodAkt = 0")
            Dim okna = VImporte("2011", Function(f) f.btnImportTrzby)
            Assert.True(okna.Any(Function(o) o.StartsWith("Chyba: ")), String.Join(vbLf, okna))
            Assert.False(Zamknute())
            Assert.Equal(0, Ui.Sql("select count(*) from T_Fa where Cislo = @p0", "DR" & z))
            Assert.Equal(1, Ui.Sql("select count(*) from T_Fa where Cislo = @p0", "ST" & z))
            Assert.Equal(DBNull.Value, Ui.Sql("select Fakt from T_CasAktualizacie where KodAkt = 0"))
        Finally
            Ui.Sql("delete from T_Cis_PripRet where Rok = 2011")
        End Try
    End Sub
#End Region

#Region "Welding machines"
    ' The rows marked "^" of the workbook, up to "Koniec", are stored for the chosen machine
    ' under a new import number and shown in the grid; a marked row that cannot be read shows
    ' its error and is left out.
    <Fact>
    Public Sub Nahratie_Workbook_StoresMarkedRowsUpToKoniec()
        Dim subor = IO.Path.Combine(IO.Path.GetTempPath(), "J48-" & Ui.Mark() & ".xlsx")
        Dim t As New DataTable
        For i = 1 To 9
            t.Columns.Add("c" & i, GetType(String))
        Next
        t.Rows.Add("Záznamy zvárania")
        t.Rows.Add("^", "Číslo", "Štart", "Čas", "Prúd", "Napätie", "", "", "Energia")
        t.Rows.Add("^", "1", "05. 03. 2042 08:15:00", "12.5 s", "150.5 A", "22.5 V", "", "", "3.2 kJ")
        t.Rows.Add("^", "5", "05. 03. 2042 8:20", "1 s", "1 A", "1 V", "", "", "1 kJ")
        t.Rows.Add("x", "2", "05. 03. 2042 09:00:00", "1 s", "1 A", "1 V", "", "", "1 kJ")
        t.Rows.Add("^", "3", "05. 03. 2042 16:30:10", "20 s", "160 A", "23 V", "", "", "4 kJ")
        t.Rows.Add("Koniec")
        t.Rows.Add("^", "4", "06. 03. 2042 08:00:00", "5 s", "5 A", "5 V", "", "", "5 kJ")
        MiniExcelLibs.MiniExcel.SaveAs(subor, t, printHeader:=False)
        Dim predtym = Ui.Sql("select isnull(max(CisloImportu), 0) from T_ZvarackyZaznamy")
        Try
            Ui.Run(Sub()
                       Dim f = Ui.OpenScreen(Of F_DatovaZostava_Nahratie)(Function(m) m.BarButtonItem26)
                       f.vpZariadenie.EditValue = "04180"
                       Dim chyby As New List(Of String)
                       Dim okna = Ui.Answering(Sub() f.btnNahrajZvarackyDoGridu.PerformClick(), {subor, "OK"}, chyby)
                       Assert.Contains("Koniec", okna.Last())
                       Assert.Contains("NahrajZvarackyDoGriduZXLS", Assert.Single(chyby))
                       Assert.Equal(2, CType(f.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount)
                       f.Close()
                   End Sub)
            Assert.Equal({"2042-03-05 08:15:00|12.5|150.5|22.5|3.2", "2042-03-05 16:30:10|20|160|23|4"},
                         Riadky("select StartovaciCas, CasZvarania, RealnyPrud, RealneNapatie, RealnaEnergia from T_ZvarackyZaznamy where Zvaracka = '04180' and CisloImportu = @p0 order by StartovaciCas", CInt(predtym) + 1))
        Finally
            IO.File.Delete(subor)
        End Try
    End Sub

    ' A workbook without "Koniec" is read up to its last used row, and a row without energy is
    ' stored with energy 0.
    <Fact>
    Public Sub Nahratie_WorkbookWithoutKoniec_StoresRowsUpToTheLast()
        Dim subor = IO.Path.Combine(IO.Path.GetTempPath(), "J48-" & Ui.Mark() & ".xlsx")
        Dim t As New DataTable
        For i = 1 To 9
            t.Columns.Add("c" & i, GetType(String))
        Next
        t.Rows.Add("^", "1", "07. 03. 2042 08:15:00", "12.5 s", "150.5 A", "22.5 V", "", "", "3.2 kJ")
        t.Rows.Add("^", "2", "07. 03. 2042 09:00:00", "20 s", "160 A", "23 V")
        MiniExcelLibs.MiniExcel.SaveAs(subor, t, printHeader:=False)
        Dim predtym = Ui.Sql("select isnull(max(CisloImportu), 0) from T_ZvarackyZaznamy")
        Try
            Ui.Run(Sub()
                       Dim f = Ui.OpenScreen(Of F_DatovaZostava_Nahratie)(Function(m) m.BarButtonItem26)
                       f.vpZariadenie.EditValue = "04180"
                       Assert.Contains("Koniec", Ui.Answering(Sub() f.btnNahrajZvarackyDoGridu.PerformClick(), subor, "OK").Last())
                       f.Close()
                   End Sub)
            Assert.Equal({"2042-03-07 08:15:00|3.2", "2042-03-07 09:00:00|0"},
                         Riadky("select StartovaciCas, RealnaEnergia from T_ZvarackyZaznamy where CisloImportu = @p0 order by StartovaciCas", CInt(predtym) + 1))
        Finally
            IO.File.Delete(subor)
        End Try
    End Sub

    Private Shared Sub Zvaranie(zvaracka As String, cas As Date, dielcov As Integer)
        Ui.Sql("insert into T_ZvarackyZaznamy (Zvaracka, StartovaciCas, VyrobenyDielec, CasZvarania) values (@p0, @p1, @p2, 60)", zvaracka, cas, dielcov)
    End Sub

    ' The production count of a machine for the chosen dates, per day in the pivot and the chart.
    <Fact>
    Public Sub PocetnostVyroby_MachineAndDates_CountsPartsPerDay()
        Zvaranie("33242321", #3/2/2041 8:00:00 AM#, 3)
        Zvaranie("33242321", #3/2/2041 3:00:00 PM#, 2)
        Zvaranie("33242321", #3/2/2041 3:00:01 PM#, 4)
        Zvaranie("33242321", #3/5/2041 10:00:00 AM#, 1)
        Zvaranie("33242321", #3/31/2041 10:00:00 PM#, 6)
        Zvaranie("33242320", #3/2/2041 9:00:00 AM#, 10)
        Zvaranie("33242321", #4/1/2041 9:00:00 AM#, 7)
        Ui.Run(Sub()
                   Dim d = Zostava(Of F_DatovaZostava_PocetnostVyroby)("Početnosť výroby")
                   Ui.Answering(Sub()
                                  d.vpZariadenie.EditValue = "33242321"
                                  d.vpDatumOd.EditValue = #3/1/2041#
                                  d.vpDatumDo.EditValue = #3/31/2041#
                                  d.BT_obnovit.PerformClick()
                              End Sub)
                   Assert.Equal("Početnosť výroby", d.lPopis.Text)
                   Assert.Equal(9D, CDec(Bunka(d.grZvarackyZaznamy, "Vyrobených dielcov [ks]", "2041", "3", "2")))
                   Assert.Equal(1D, CDec(Bunka(d.grZvarackyZaznamy, "Vyrobených dielcov [ks]", "2041", "3", "5")))
                   ' the last day counts whole, up to its end
                   Assert.Equal(6D, CDec(Bunka(d.grZvarackyZaznamy, "Vyrobených dielcov [ks]", "2041", "3", "31")))
                   Dim body = d.ChartControl1.Series.Cast(Of DevExpress.XtraCharts.Series).SelectMany(Function(s) s.Points).Select(Function(p) CDec(p.Value)).ToList()
                   Assert.Contains(9D, body)
                   Assert.DoesNotContain(10D, body)
                   d.ParentForm.Close()
               End Sub)
    End Sub

    ' Rule: "Po zmenách" splits each day into the shift up to 15:00:00 and the one after it.
    <Fact>
    Public Sub PocetnostVyroby_PoZmenach_SplitsDaysAtThreeOClock()
        Zvaranie("33074193", #6/2/2041 8:00:00 AM#, 3)
        Zvaranie("33074193", #6/2/2041 3:00:00 PM#, 2)
        Zvaranie("33074193", #6/2/2041 3:00:01 PM#, 4)
        Ui.Run(Sub()
                   Dim d = Zostava(Of F_DatovaZostava_PocetnostVyroby)("Početnosť výroby")
                   Ui.Answering(Sub()
                                  d.vpZariadenie.EditValue = "33074193"
                                  d.vpDatumOd.EditValue = #6/1/2041#
                                  d.vpDatumDo.EditValue = #6/30/2041#
                                  d.vpTyp.EditValue = 5
                              End Sub)
                   Assert.Equal(5D, CDec(Bunka(d.grZvarackyZaznamy, "Vyrobených dielcov [ks]", "2041", "6", "2", "1")))
                   Assert.Equal(4D, CDec(Bunka(d.grZvarackyZaznamy, "Vyrobených dielcov [ks]", "2041", "6", "2", "2")))
                   d.ParentForm.Close()
               End Sub)
    End Sub

    ' The maintenance plan of a machine for the dates typed with digits and dots into the empty date
    ' fields, the first taken as the second is clicked, the second with Return; a new entry is saved for the
    ' chosen machine, a deleted one is gone from the table.
    <Fact>
    Public Sub PlanUdrzby_AddAndDelete_SavesThePlan()
        Dim z = Ui.Mark()
        Ui.Sql("insert into T_DatovaZostavaPlanUdrzby (Zariadenie, Udrzba, PlanDatum) values ('33242320', @p0, @p4), ('33242320', @p1, @p5), ('33242320', @p2, @p6), ('04180', @p3, @p5)", "A" & z, "B" & z, "C" & z, "D" & z, #3/10/2026#, #6/15/2026#, #11/20/2026#)
        Dim p As F_PlanUdrzby = Nothing
        Dim bunky As DataGridView = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Dim prvy As Object = Nothing
        ' a Typ údržby cell clicked into edit first: the date editor clicked next takes the focus, and the filled one
        ' clicked on its day takes the date typed there
        Ui.Run(Sub()
                   p = Zostava(Of F_PlanUdrzby)("Plán prediktívnej údržby")
                   Ui.Answering(Sub() p.vpZariadenie.EditValue = "33242320")
                   bunky = Ui.AllControls(p.grPlanUdrzby).OfType(Of DataGridView)().Single()
                   Dim udrzba As Action = Sub() UiInput.Click(bunky, bunky.GetCellDisplayRectangle(bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is p.colUdrzba).Index, bunky.CurrentCell.RowIndex, False).Location + New Drawing.Size(5, 5))
                   hotovo = UiInput.Steps(p, udrzba,
                                          Sub() UiInput.Click(p.vpDatumOd),
                                          Sub() UiInput.Press("0", "1", "period", "0", "2", "period", "2", "0", "2", "6"),
                                          Sub() UiInput.Click(p.vpDatumDo),
                                          Sub() UiInput.Press("3", "0", "period", "1", "1", "period", "2", "0", "2", "6", "Return"),
                                          Sub()
                                              prvy = p.vpDatumOd.EditValue
                                              udrzba()
                                          End Sub,
                                          Sub() UiInput.Click(p.vpDatumOd, New Drawing.Point(8, 10)),
                                          Sub() UiInput.Press("0", "1", "period", "0", "4", "period", "2", "0", "2", "6", "Return"))
               End Sub)
        Assert.True(hotovo.WaitOne(20000))
        Ui.Run(Sub()
                   Ui.Pump(300)
                   Assert.Equal(#2/1/2026#, prvy)
                   Assert.Equal(#4/1/2026#, p.vpDatumOd.EditValue)
                   Assert.Equal(#11/30/2026#, p.vpDatumDo.EditValue)
                   Dim udrzby = Function() Enumerable.Range(0, p.gwPlanUdrzby.RowCount).Select(Function(i) CStr(p.gwPlanUdrzby.GetRowCellValue(i, "Udrzba"))).ToArray()
                   Assert.Equal({"B" & z, "C" & z}, udrzby().Where(Function(u) u.EndsWith(z)))
                   Ui.Answering(Sub() p.btnPridat.PerformClick())
               End Sub)
        ' a wrong date typed into the new row's date cell with Return is marked, and Escape takes the mark away; typed
        ' again, the mark goes as well with Escape from the date typed next, which restores the value
        Dim datum = bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is p.colPlanDatum).Index, riadok = 0
        Dim znacky As New List(Of Boolean)
        Ui.Run(Sub()
                   riadok = bunky.CurrentCell.RowIndex
                   Dim bod = bunky.GetCellDisplayRectangle(datum, riadok, False).Location + New Drawing.Size(5, 5)
                   Dim znacka = Sub() znacky.Add(bunky(datum, riadok).ErrorText <> "")
                   hotovo = UiInput.Steps(p, Sub() UiInput.Click(bunky, bod),
                                          Sub() UiInput.Press("3", "1", "period", "x", "Return"),
                                          Sub()
                                              znacka()
                                              UiInput.Press("Escape")
                                          End Sub,
                                          Sub()
                                              znacka()
                                              UiInput.Press("3", "1", "period", "x", "Return")
                                          End Sub,
                                          Sub()
                                              znacka()
                                              UiInput.Click(bunky, bod)
                                          End Sub,
                                          Sub() UiInput.Press("2", "Escape"),
                                          Sub() znacka())
               End Sub)
        Assert.True(hotovo.WaitOne(20000))
        Ui.Run(Sub()
                   Ui.Pump(300)
                   Assert.Equal({True, False, True, False}, znacky)
                   Ui.Answering(Sub()
                                  p.gwPlanUdrzby.SetFocusedRowCellValue(p.colUdrzba, "N" & z)
                                  p.gwPlanUdrzby.SetFocusedRowCellValue(p.colPlanDatum, #5/20/2043#)
                                  p.btnUloz.PerformClick()
                              End Sub)
                   Assert.Equal("33242320", Ui.Sql("select Zariadenie from T_DatovaZostavaPlanUdrzby where Udrzba = @p0", "N" & z))
                   Ui.Answering(Sub()
                                  p.gwPlanUdrzby.FocusedRowHandle = p.gwPlanUdrzby.LocateByValue("Udrzba", "B" & z)
                                  p.btnZmazat.PerformClick()
                              End Sub, "Yes")
                   Assert.Equal(0, Ui.Sql("select count(*) from T_DatovaZostavaPlanUdrzby where Udrzba = @p0", "B" & z))
                   Assert.Equal(1, Ui.Sql("select count(*) from T_DatovaZostavaPlanUdrzby where Udrzba = @p0", "N" & z))
                   p.ParentForm.Close()
               End Sub)
    End Sub

    ' The machines whose addresses answer (the settings point at this machine) show green.
    <Fact>
    Public Sub StavZariadenia_AnsweringMachines_ShowGreen()
        Ui.Run(Sub()
                   Dim s = Zostava(Of F_DatovaZostava_StavZariadenia)("Stav zariadenia")
                   For Each b In {s.btnSustruh, s.btnZvaracka93, s.btnZvaracka20, s.btnZvaracka21}
                       Assert.Equal(Drawing.Color.FromArgb(0, 192, 0).ToArgb(), b.Appearance.BackColor.ToArgb())
                   Next
                   s.ParentForm.Close()
               End Sub)
    End Sub
#End Region
End Class
