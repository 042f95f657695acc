''' <summary>
''' The CRM part: firms, their persons, contacts with reminders, and the stored files of firms and
''' contacts, driven through the forms as F_Main opens them.
''' </summary>
Public Class CrmTests

#Region "Helpers"
    ''' <summary>
    ''' Inserts a firm in Žilina with the given name, IČO and Vymazane flag, then returns the
    ''' largest KodFirmy among firms of that name, so a name that already exists still yields the
    ''' row just added as long as keys grow. Firm_EmptyName_IsNotSaved relies on the Žilina set
    ''' here.
    ''' </summary>
    Private Shared Function NovaFirma(nazov As String, Optional ico As String = Nothing, Optional vymazane As Boolean = False) As Integer
        Ui.Sql("insert into T_Firmy (NazovFirmy, Ico, Mesto, Vymazane) values (@p0, @p1, N'Žilina', @p2)", nazov, ico, vymazane)
        Return CInt(Ui.Sql("select max(KodFirmy) from T_Firmy where NazovFirmy = @p0", nazov))
    End Function

    Private Shared Function NovyKontakt(kodFirmy As Integer, popis As String, Optional pripomenut As Date? = Nothing, Optional ukoncene As Boolean = False) As Integer
        Ui.Sql("insert into T_Firmy_Kontakty (KodFirmy, Popis, Datum, KodVyt, Ukoncene, Pripominat, DatCasPripom, KontaktKto) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p3)",
               kodFirmy, popis, Today, Admin(), ukoncene, pripomenut.HasValue, If(pripomenut.HasValue, CObj(pripomenut.Value), Nothing))
        Return CInt(Ui.Sql("select max(KodKont) from T_Firmy_Kontakty where Popis = @p0", popis))
    End Function

    ''' <summary>
    ''' Key of the user whose login is admin; contacts are created with it and checked against it.
    ''' </summary>
    Private Shared Function Admin() As Integer
        Return CInt(Ui.Sql("select KodUziv from T_Uzivatelia where Login = N'admin'"))
    End Function

    ''' <summary>Runs the test's steps on the UI thread; an error window anywhere fails the test.</summary>
    Private Shared Sub Spusti(test As Action)
        Ui.Run(Sub() Ui.Answering(test))
    End Sub

    ''' <summary>Brings up the tab that holds the control, as the user does before using it.</summary>
    Private Shared Sub Zalozka(control As Control)
        ' Walks from the control up to the top-level form and selects every TabPage met on the way
        ' in its TabControl, so a control inside nested tabs is brought to the front at each
        ' level; a control with no TabPage above it changes nothing.
        Dim c = control
        Do While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then DirectCast(c.Parent, TabControl).SelectedTab = DirectCast(c, TabPage)
            c = c.Parent
        Loop
    End Sub
#End Region

#Region "Firms list"
    ' The firm list filters by text and by "active only", and by text typed after a click into its
    ' auto-filter row, which keeps the focus after Return; a click on a row's indicator focuses that row.
    <Fact>
    Public Sub FirmList_FilterByTextAndActive_ShowsMatchingFirms()
        ' Every firm name starts with the mark, so the full-text filter set below shows only this
        ' test's two firms.
        Dim z = Ui.Mark("J06")
        Dim aktivna = NovaFirma(z & " Alfa")
        ' Marked deleted, so the active-only check hides it.
        Dim neaktivna = NovaFirma(z & " Beta", vymazane:=True)
        Dim f As F_FirmyZoznam = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Dim riadky As Integer
        Dim fokus As Integer
        Dim naIndikatore As Integer
        Spusti(Sub()
                   f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
                   ' With active-only unchecked, the refresh lists both firms.
                   Ui.Answering(Sub()
                                    f.EC_fulltext.EditValue = z
                                    f.eIbaPlatne.Checked = False
                                    f.BT_obnovit.PerformClick()
                                End Sub)
                   Assert.Equal(2, f.gwFirmy.RowCount)
                   ' No refresh is pressed here: checking the box alone must re-filter the grid
                   ' down to the single active firm.
                   Ui.Answering(Sub() f.eIbaPlatne.Checked = True)
                   Assert.Equal(1, f.gwFirmy.RowCount)
                   Assert.Equal(aktivna, CInt(f.gwFirmy.GetRowCellValue(0, f.colKodFirmy)))
                   Ui.Answering(Sub() f.eIbaPlatne.Checked = False)
                   ' The grid's rows are drawn by one DataGridView inside it, found among its
                   ' child controls; its columns point back at the grid's columns through Tag,
                   ' which is how the name column is found.
                   Dim bunky = Ui.AllControls(f.grFirmy).OfType(Of DataGridView)().Single()
                   ' Display row 0 of that DataGridView is the auto-filter row: a click in this
                   ' name cell sends the typed text to the filter.
                   Dim nazov = bunky.GetCellDisplayRectangle(bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is f.colNazovFirmy).Index, 0, False)
                   ' The last display row is the second data row, which the grid knows as row
                   ' handle 1.
                   Dim druhy = bunky.GetRowDisplayRectangle(bunky.RowCount - 1, False)
                   ' Steps returns an event that is waited on only after Spusti returns, so the
                   ' steps run later; values they read are copied into locals and asserted
                   ' outside. A click at x = 5 lands on the row indicator, the typed 'beta'
                   ' matches the inactive firm's name regardless of case, and Return must leave
                   ' the focus in the filter row.
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(bunky, New Drawing.Point(5, druhy.Y + 5)),
                                          Sub() naIndikatore = f.gwFirmy.FocusedRowHandle,
                                          Sub() UiInput.Click(bunky, New Drawing.Point(nazov.X + 5, nazov.Y + 5)),
                                          Sub() UiInput.Press("b", "e", "t", "a", "Return"),
                                          Sub()
                                              riadky = f.gwFirmy.RowCount
                                              fokus = f.gwFirmy.FocusedRowHandle
                                          End Sub)
               End Sub)
        ' All steps get twenty seconds; a timeout fails here, before the copied values are used.
        Assert.True(hotovo.WaitOne(20000))
        ' The indicator click focused handle 1; after the typed filter, one row remains and the
        ' focus stays in the auto-filter row.
        Assert.Equal(1, naIndikatore)
        Assert.Equal(1, riadky)
        Assert.Equal(DevExpress.XtraGrid.GridControl.AutoFilterRowHandle, fokus)
        Spusti(Sub()
                   ' The one row left by the typed filter is the inactive firm.
                   Assert.Equal(neaktivna, CInt(f.gwFirmy.GetRowCellValue(0, f.colKodFirmy)))
                   f.Close()
               End Sub)
    End Sub

    ' Deactivate and activate a firm from the list's menu, then delete it and a second one picked with
    ' a click and a Ctrl+click through "Zmazať firmu" clicked in the menu of a right click, which closes.
    <Fact>
    Public Sub FirmList_DeactivateActivateDelete_ChangesTheFirm()
        Dim z = Ui.Mark("J07")
        ' Both names start with the mark, so the filtered list holds just these two firms.
        Dim kod = NovaFirma(z)
        Dim druha = NovaFirma(z & " 2")
        Dim f As F_FirmyZoznam = Nothing
        Dim menu As ToolStripDropDown = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Spusti(Sub()
                   f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
                   Ui.Answering(Sub()
                                    f.eIbaPlatne.Checked = False
                                    f.EC_fulltext.EditValue = z
                                    f.BT_obnovit.PerformClick()
                                End Sub)
                   ' The firm's row is focused by its key before each menu command, rather than
                   ' counting on the focus surviving the previous command.
                   f.gwFirmy.FocusedRowHandle = f.gwFirmy.LocateByValue("KodFirmy", kod)
                   ' Yes answers the confirmation; the flag is then checked directly in T_Firmy.
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.btmZneplatnitFirmu), "Yes")
                   Assert.True(CBool(Ui.Sql("select Vymazane from T_Firmy where KodFirmy = @p0", kod)))
                   f.gwFirmy.FocusedRowHandle = f.gwFirmy.LocateByValue("KodFirmy", kod)
                   Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.btmZplatnitFirmu), "Yes")
                   Assert.False(CBool(Ui.Sql("select Vymazane from T_Firmy where KodFirmy = @p0", kod)))
                   Dim bunky = Ui.AllControls(f.grFirmy).OfType(Of DataGridView)().Single()
                   Dim nazov = bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is f.colNazovFirmy).Index
                   ' Maps a firm key to a point 5 pixels inside its name cell. The grid's row
                   ' handle is shifted by the rows the DataGridView shows above the data: with the
                   ' auto-filter row, 3 display rows against 2 grid rows give an offset of 1, so
                   ' handle 0 is display row 1.
                   Dim bunka = Function(k As Integer) bunky.GetCellDisplayRectangle(nazov, f.gwFirmy.LocateByValue("KodFirmy", k) + bunky.RowCount - f.gwFirmy.RowCount, False).Location + New Drawing.Size(5, 5)
                   ' Clicks the first firm, Ctrl+clicks the second to add it to the selection,
                   ' then right-clicks (button 3) the first to open the context menu. The empty
                   ' step only spends a turn, so the menu is open before the next step looks for
                   ' it.
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(bunky, bunka(kod)),
                                          Sub() UiInput.Click(bunky, bunka(druha), "Control_L"),
                                          Sub() UiInput.Click(bunky, bunka(kod), button:=3),
                                          Sub() Return,
                                          Sub()
                                              ' The popup's ToolStripDropDown is read by
                                              ' reflection from PopupMenu's private field menu;
                                              ' its items carry the bar items in Tag, which is how
                                              ' the delete command's bounds are found.
                                              menu = CType(GetType(DevExpress.XtraBars.PopupMenu).GetField("menu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.MenuR), ToolStripDropDown)
                                              Dim zmazat = menu.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Tag Is f.btmZmazatFirmu).Bounds
                                              ' Clicks inside the item, 10 pixels from its left
                                              ' edge and at half its height.
                                              UiInput.Click(menu, New Drawing.Point(zmazat.X + 10, zmazat.Y + zmazat.Height \ 2))
                                          End Sub)
               End Sub)
        ' A second Spusti answers the delete's confirmation with Yes while it waits.
        Spusti(Sub()
                   Dim koniec = DateTime.Now.AddSeconds(20)
                   Ui.Answering(Sub()
                                    ' AndAlso binds tighter than OrElse: the loop ends when the
                                    ' steps are done and the grid is empty, or once the 20 s
                                    ' deadline has passed; Pump keeps messages flowing meanwhile,
                                    ' so the steps and the delete can go on.
                                    Do Until hotovo.WaitOne(0) AndAlso f.gwFirmy.RowCount = 0 OrElse DateTime.Now > koniec
                                        Ui.Pump(50)
                                    Loop
                                End Sub, "Yes")
                   ' The menu must have closed after its item was clicked, and both firms must be
                   ' gone from the database and from the grid.
                   Assert.False(menu.Visible)
                   Assert.Equal(0, CInt(Ui.Sql("select count(*) from T_Firmy where KodFirmy in (@p0, @p1)", kod, druha)))
                   Assert.Equal(0, f.gwFirmy.RowCount)
                   f.Close()
               End Sub)
    End Sub

    ' A firm that still has contacts cannot be deleted (error 547); the list offers to deactivate it instead.
    <Theory>
    <InlineData("Yes", True)>
    <InlineData("No", False)>
    Public Sub FirmList_DeleteFirmWithContacts_OffersDeactivation(answer As String, deactivated As Boolean)
        Dim z = Ui.Mark("J07c")
        Dim kod = NovaFirma(z)
        ' A contact refers to the firm, which makes the permanent delete fail.
        NovyKontakt(kod, z)
        Spusti(Sub()
                   Dim f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
                   Ui.Answering(Sub()
                                    f.eIbaPlatne.Checked = False
                                    f.EC_fulltext.EditValue = z
                                    f.BT_obnovit.PerformClick()
                                End Sub)
                   f.gwFirmy.FocusedRowHandle = f.gwFirmy.LocateByValue("KodFirmy", kod)
                   ' The first answer, Yes, confirms the delete; the second answer goes to the
                   ' offer to deactivate, which is the second message shown (shown(1)). The firm
                   ' stays either way, and only Yes sets Vymazane.
                   Dim shown = Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.btmZmazatFirmu), "Yes", answer)
                   Assert.Contains("nie je možné natrvalo zmazať", shown(1))
                   Assert.Equal(1, CInt(Ui.Sql("select count(*) from T_Firmy where KodFirmy = @p0", kod)))
                   Assert.Equal(deactivated, CBool(Ui.Sql("select Vymazane from T_Firmy where KodFirmy = @p0", kod)))
                   f.Close()
               End Sub)
    End Sub
#End Region

#Region "Import from the accounting program"
    ''' <summary>
    ''' Year given to the import setting and to the connection rows below; cleanup deletes
    ''' connection rows by this year, so rows of other years are left alone.
    ''' </summary>
    Private Const RokImportu As String = "2091"

    ''' <summary>Points the import year at the two accounting databases, runs the test, and puts the settings back.</summary>
    Private Shared Sub SImportom(test As Action)
        ' The current import year, restored in Finally.
        Dim rok = Ui.Sql("select AutoImportRok1 from T_Cis_Ini where KodCisIni = 0")
        For spol = 1 To 2
            ' One connection row for each of companies 1 and 2, with Aktual 0 and Import 1, each
            ' pointing at its own database. The catalog is swapped by plain text replacement, so
            ' the test connection string must contain exactly Initial Catalog=ObdeBex; otherwise
            ' both rows point at the main database.
            Ui.Sql("insert into T_Cis_PripRet (Spol, Rok, PripRetazec, Aktual, Import) values (@p0, @p1, @p2, 0, 1)", spol, CInt(RokImportu),
                   Ui.ConnString.Replace("Initial Catalog=ObdeBex", "Initial Catalog=Pohoda" & spol))
        Next
        Ui.Sql("update T_Cis_Ini set AutoImportRok1 = @p0 where KodCisIni = 0", RokImportu)
        Try
            test()
        Finally
            ' Restores the year and clears every lock field, so a test that failed or took the
            ' lock leaves no running import behind for later tests.
            Ui.Sql("update T_Cis_Ini set AutoImportRok1 = @p0, BeziImport = 0, KtoImport = null, KedyImport = null, PCImport = null where KodCisIni = 0", rok)
            Ui.Sql("delete from T_Cis_PripRet where Rok = @p0", CInt(RokImportu))
        End Try
    End Sub

    ''' <summary>
    ''' Adds a partner to the AD table of company spol's database, always in Trnava, and returns the
    ''' largest ID with that name.
    ''' </summary>
    Private Shared Function AdresarPohody(spol As Integer, firma As String, ico As String) As Integer
        Ui.Sql("insert into Pohoda" & spol & ".dbo.AD (Firma, ICO, Ulice, Obec, RefZeme, PSC) values (@p0, @p1, N'Hlavná 1', N'Trnava', 1, N'91701')", firma, ico)
        Return CInt(Ui.Sql("select max(ID) from Pohoda" & spol & ".dbo.AD where Firma = @p0", firma))
    End Function

    ' The import adds the accounting program's new partners, marks a firm it matches by IČO and
    ' name, and a second run adds nothing.
    <Fact>
    Public Sub ImportFirms_FromBothCompanies_AddsNewAndLinksExisting()
        Dim z = Ui.Mark("J08")
        ' The existing firm's IČO is 'J08' followed by the mark from its fifth character on. The
        ' company-2 partner below gets the same IČO, so the import should match the firm by IČO
        ' and name rather than add it.
        Dim existujuca = NovaFirma(z & " Beta", "J08" & z.Substring(4))
        SImportom(Sub()
                      ' Company 1's partner has another IČO, and no firm of its name exists yet,
                      ' so the import adds it.
                      Dim idAlfa = AdresarPohody(1, z & " Alfa", "11" & z.Substring(4))
                      Dim idBeta = AdresarPohody(2, z & " Beta", "J08" & z.Substring(4))
                      Spusti(Sub()
                                 Dim f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
                                 ' The import runs twice; the counts of 1 below prove the second
                                 ' run added nothing.
                                 Ui.Answering(Sub() f.btnImportPohoda.PerformClick())
                                 Ui.Answering(Sub() f.btnImportPohoda.PerformClick())
                                 f.Close()
                             End Sub)
                      Assert.Equal(1, CInt(Ui.Sql("select count(*) from T_Firmy where NazovFirmy = @p0", z & " Alfa")))
                      ' The new firm keeps company 1's partner ID in KodPohodaJoch, and the
                      ' matched firm gets company 2's ID in KodPohodaAga.
                      Assert.Equal(idAlfa, CInt(Ui.Sql("select KodPohodaJoch from T_Firmy where NazovFirmy = @p0", z & " Alfa")))
                      Assert.Equal("Slovensko", Ui.Sql("select s.Stat from T_Firmy f join T_Cis_Staty s on s.KodStat = f.KodStat where f.NazovFirmy = @p0", z & " Alfa"))
                      Assert.Equal(1, CInt(Ui.Sql("select count(*) from T_Firmy where NazovFirmy = @p0", z & " Beta")))
                      Assert.Equal(idBeta, CInt(Ui.Sql("select KodPohodaAga from T_Firmy where KodFirmy = @p0", existujuca)))
                      ' The import releases its lock when it ends.
                      Assert.False(CBool(Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0")))
                  End Sub)
    End Sub

    ' While another import holds the lock, the import asks first; No leaves the lock and imports
    ' nothing, Yes takes the lock over, imports, and frees it.
    <Theory>
    <InlineData("No", False)>
    <InlineData("Yes", True)>
    Public Sub ImportFirms_WhileLocked_AsksBeforeTakingOver(answer As String, imported As Boolean)
        Dim z = Ui.Mark("J08L")
        SImportom(Sub()
                      ' A partner without an IČO, named just the mark.
                      AdresarPohody(1, z, Nothing)
                      ' Sets the lock as held by the admin on another computer, started just now.
                      Ui.Sql("update T_Cis_Ini set BeziImport = 1, KtoImport = @p0, KedyImport = getdate(), PCImport = N'iný' where KodCisIni = 0", Admin())
                      Spusti(Sub()
                                 Dim f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
                                 ' The single answer goes to the question shown first (shown(0)),
                                 ' about an import already running.
                                 Dim shown = Ui.Answering(Sub() f.btnImportPohoda.PerformClick(), answer)
                                 Assert.Contains("Už beží nejaký import", shown(0))
                                 f.Close()
                             End Sub)
                      ' No leaves the partner unimported and the lock set; Yes imports the partner
                      ' and frees the lock.
                      Assert.Equal(If(imported, 1, 0), CInt(Ui.Sql("select count(*) from T_Firmy where NazovFirmy = @p0", z)))
                      Assert.Equal(Not imported, CBool(Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0")))
                  End Sub)
    End Sub
#End Region

#Region "The firm"
    ''' <summary>The firm list showing only this test's firms.</summary>
    Private Shared Function ZoznamFiriem(z As String) As F_FirmyZoznam
        Dim f = Ui.OpenScreen(Of F_FirmyZoznam)(Function(m) m.btmZoznamFiriem)
        Ui.Answering(Sub()
                         ' Active-only is unchecked so that the test's deactivated firms are
                         ' listed too.
                         f.eIbaPlatne.Checked = False
                         f.EC_fulltext.EditValue = z
                         f.BT_obnovit.PerformClick()
                     End Sub)
        Return f
    End Function

    ''' <summary>Opens the firm from the list with "Zobraziť" (a separate window).</summary>
    Private Shared Function OtvorFirmu(zoznam As F_FirmyZoznam, kod As Integer) As F_Firma
        ' Zobraziť acts on the focused row, so the firm is focused by its key first; OpenForm then
        ' fetches the window it opened, and the key check catches a wrong row.
        zoznam.gwFirmy.FocusedRowHandle = zoznam.gwFirmy.LocateByValue("KodFirmy", kod)
        Ui.Answering(Sub() zoznam.B_zobrazit.PerformClick())
        Dim firma = Ui.OpenForm(Of F_Firma)()
        Assert.Equal(kod, firma.Kodfirmy)
        Return firma
    End Function

    ' A new firm with two persons, typed one after the other into the persons grid's new item row
    ' (the first from its title, taken by Tab, then Down; Tab past the last column after the second), is
    ' saved from the list's "Pridať"; the list then shows it.
    <Fact>
    Public Sub Firm_CreateWithPersons_SavesFirmAndPersons()
        Dim z = Ui.Mark("J09")
        Spusti(Sub()
                   Dim zoznam = ZoznamFiriem(z)
                   ' Pridať opens F_Firma as a dialog, handled by InDialog; its steps end with the
                   ' OK click, which saves the firm and closes the dialog.
                   Ui.Answering(Sub() zoznam.B_pridat.PerformClick(),
                                Ui.InDialog(Of F_Firma)(Sub(f)
                                                            f.NazovFirmyTextEdit.EditValue = z
                                                            f.IcoTextEdit.EditValue = "J09"
                                                            Dim osoby = Ui.AllControls(f.grOsoby).OfType(Of DataGridView)().Single()
                                                            ' With no persons yet, display row 0 is the new item
                                                            ' row, and column 0 holds the title.
                                                            Dim titul = osoby.GetCellDisplayRectangle(0, 0, False)
                                                            ' Typing 'in' picks a title by its first letters
                                                            ' (checked below as Ing.), and Tab moves on to the
                                                            ' first name. Down after the surname commits the
                                                            ' first person and moves to the new item row, and
                                                            ' Left goes back one column to the first name. After
                                                            ' the second surname, End and Tab step past the last
                                                            ' column, which commits the second person.
                                                            UiInput.Steps(f, Sub() UiInput.Click(osoby, New Drawing.Point(titul.X + 5, titul.Y + 5)),
                                                                          Sub() UiInput.Press("i", "n", "Tab"),
                                                                          Sub() UiInput.Press("j", "a", "n", "a", "Tab"),
                                                                          Sub() UiInput.Press("n", "o", "v", "a", "k", "Down"),
                                                                          Sub() UiInput.Press("Left"),
                                                                          Sub() UiInput.Press("p", "e", "t", "e", "r", "Tab"),
                                                                          Sub() UiInput.Press("k", "r", "a", "l", "Tab"),
                                                                          Sub() UiInput.Press("End", "Tab"),
                                                                          Sub() f.BT_ok.PerformClick())
                                                        End Sub))
                   Dim kod = CInt(Ui.Sql("select KodFirmy from T_Firmy where NazovFirmy = @p0", z))
                   Assert.Equal("J09", Ui.Sql("select Ico from T_Firmy where KodFirmy = @p0", kod))
                   ' Both persons are stored, with PlneMeno made of the lowercase first name and
                   ' surname as typed; only the first person has the title.
                   Assert.Equal(2, CInt(Ui.Sql("select count(*) from T_Firmy_Osoby where KODfirmy = @p0", kod)))
                   Assert.Equal(2, CInt(Ui.Sql("select count(*) from T_Firmy_Osoby where KODfirmy = @p0 and PlneMeno in (N'jana novak', N'peter kral')", kod)))
                   Assert.Equal("Ing.", Ui.Sql("select t.Titul from T_Firmy_Osoby o join T_Cis_Tituly t on t.KodTitul = o.KodTitulPred where o.KODfirmy = @p0 and o.PlneMeno = N'jana novak'", kod))
                   ' After the save, the list focuses the new firm.
                   Assert.Equal(kod, CInt(zoznam.gwFirmy.GetFocusedRowCellValue(zoznam.colKodFirmy)))
                   zoznam.Close()
               End Sub)
    End Sub

    ' An existing firm opened from the list is edited and saved.
    <Fact>
    Public Sub Firm_EditExisting_SavesChange()
        Dim z = Ui.Mark("J09e")
        Dim kod = NovaFirma(z)
        Spusti(Sub()
                   Dim zoznam = ZoznamFiriem(z)
                   Dim f = OtvorFirmu(zoznam, kod)
                   Assert.Equal(z, f.NazovFirmyTextEdit.EditValue)
                   f.MestoTextEdit.EditValue = "Martin"
                   Ui.Answering(Sub() f.BT_ok.PerformClick())
                   ' OK saves the firm and hides the form.
                   Assert.False(f.Visible)
                   Assert.Equal("Martin", Ui.Sql("select Mesto from T_Firmy where KodFirmy = @p0", kod))
                   zoznam.Close()
               End Sub)
    End Sub

    ' Without a name the firm is not saved; the form stays open and says what is missing.
    <Fact>
    Public Sub Firm_EmptyName_IsNotSaved()
        Dim z = Ui.Mark("J09n")
        Dim kod = NovaFirma(z)
        Spusti(Sub()
                   Dim zoznam = ZoznamFiriem(z)
                   Dim f = OtvorFirmu(zoznam, kod)
                   ' Clearing the name while changing the city shows whether anything at all gets
                   ' written.
                   f.NazovFirmyTextEdit.EditValue = Nothing
                   f.MestoTextEdit.EditValue = "Martin"
                   ' OK answers the message about missing required data, and the form stays open.
                   Dim shown = Ui.Answering(Sub() f.BT_ok.PerformClick(), "OK")
                   Assert.Contains("doplnte povinné údaje", shown(0))
                   Assert.True(f.Visible)
                   ' Storno asks before discarding the change and is answered Yes. The database
                   ' still holds the name and the Žilina set by NovaFirma, so the Martin edit was
                   ' not saved.
                   Ui.Answering(Sub() f.BT_storno.PerformClick(), "Yes")
                   Assert.Equal(z, Ui.Sql("select NazovFirmy from T_Firmy where KodFirmy = @p0", kod))
                   Assert.Equal("Žilina", Ui.Sql("select Mesto from T_Firmy where KodFirmy = @p0", kod))
                   zoznam.Close()
               End Sub)
    End Sub

    ' A person row without a surname is not accepted: Down keeps it focused, a click on OK then neither saves
    ' nor closes, and its surname cell shows "Nesmie byť prázdne" until it has one (Escape in its open editor leaves
    ' the mark). A title picked with Down in the new item row adds a row, and Escape then drops it: no nameless
    ' person is stored.
    <Fact>
    Public Sub Firm_PersonWithoutSurname_IsNotAccepted()
        Dim z = Ui.Mark("J09o")
        Dim kod = NovaFirma(z)
        ' The firm has one person with a surname, so display row 0 is that person and row 1 is the
        ' new item row, whose cells the steps use.
        Ui.Sql("insert into T_Firmy_Osoby (KODfirmy, Priezvisko) values (@p0, N'Prvá')", kod)
        ' Locals filled by the steps; otvorena and tipPotom start opposite to what is asserted, so
        ' a step that never ran cannot pass.
        Dim drzany As Integer, chyba = "", poEscape = "", potom = "", tipPri = False, tipPotom = True, otvorena = False, poOk As Exception = Nothing
        Dim zoznam As F_FirmyZoznam = Nothing, hotovo As Threading.ManualResetEvent = Nothing
        ' the steps run from the program's own message loop, which hands Escape to the grid as a dialog key
        Spusti(Sub()
                   zoznam = ZoznamFiriem(z)
                   Dim f = OtvorFirmu(zoznam, kod)
                   Dim osoby = Ui.AllControls(f.grOsoby).OfType(Of DataGridView)().Single()
                   Dim meno = osoby.GetCellDisplayRectangle(1, 1, False)
                   ' the tooltip of the mark, under the mouse resting on it, goes as the cell is edited
                   Dim tip = Function() CType(GetType(ToolTip).GetField("tooltip_window", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(
                                 GetType(DataGridView).GetField("tooltip_window", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(osoby)), Control).Visible
                   ' Clicks the first-name cell of the new item row, types a name and presses Down
                   ' without a surname; the focus must stay in that row.
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(osoby, New Drawing.Point(meno.X + 5, meno.Y + 5)),
                                          Sub() UiInput.Press("b", "e", "z", "Down"),
                                          Sub()
                                              Try
                                                  ' OK is clicked inside Answering, and any exception
                                                  ' is kept in poOk instead of ending the steps. The
                                                  ' 500 ms pump lets the click be handled before the
                                                  ' form is checked to be still open.
                                                  Ui.Answering(Sub()
                                                                   UiInput.Click(f.BT_ok)
                                                                   Ui.Pump(500)
                                                               End Sub)
                                              Catch ex As Exception
                                                  poOk = ex
                                              End Try
                                              otvorena = f.Visible
                                          End Sub,
                                          Sub()
                                              drzany = f.gwOsoby.FocusedRowHandle
                                              ' Column 2 is the surname; its error text and icon
                                              ' are read from the row that was kept.
                                              chyba = osoby(2, 1).ErrorText
                                              Dim znak = osoby(2, 1).ErrorIconBounds
                                              ' ErrorIconBounds are relative to the cell, so the
                                              ' mouse rests at the cell's location plus the icon's
                                              ' centre.
                                              UiInput.Hover(osoby, osoby.GetCellDisplayRectangle(2, 1, False).Location + New Drawing.Size(znak.X + znak.Width \ 2, znak.Y + znak.Height \ 2))
                                          End Sub,
                                          Sub() Return,
                                          Sub()
                                              ' One empty step has let the tooltip appear. Tab
                                              ' moves to the surname, F2 opens its editor, and
                                              ' Escape closes the editor unchanged; the mark must
                                              ' stay.
                                              tipPri = tip()
                                              UiInput.Press("Tab", "F2", "Escape")
                                          End Sub,
                                          Sub()
                                              poEscape = osoby(2, 1).ErrorText
                                              ' Typing a surname starts an edit, which must have
                                              ' hidden the tooltip by the time it is read two
                                              ' steps on.
                                              UiInput.Press("k", "o", "v", "a")
                                          End Sub,
                                          Sub() Return,
                                          Sub()
                                              tipPotom = tip()
                                              ' Down commits the row, after which no surname cell
                                              ' in any row may carry an error text.
                                              UiInput.Press("Down")
                                          End Sub,
                                          Sub()
                                              potom = String.Concat(osoby.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).ErrorText))
                                              ' Clicks the title cell of the new item row, the
                                              ' last display row. Down then picks a title, which
                                              ' adds a row; Escape drops that row, and OK saves.
                                              UiInput.Click(osoby, osoby.GetCellDisplayRectangle(0, osoby.RowCount - 1, False).Location + New Drawing.Size(5, 5))
                                          End Sub,
                                          Sub() UiInput.Press("Down"),
                                          Sub() UiInput.Press("Escape"),
                                          Sub() f.BT_ok.PerformClick())
               End Sub)
        ' All steps must finish within 20 s before the copied values are asserted on the UI
        ' thread.
        Assert.True(hotovo.WaitOne(20000))
        Ui.Run(Sub()
                   Assert.Null(poOk)
                   Assert.True(otvorena)
                   Assert.Equal(DevExpress.XtraGrid.GridControl.NewItemRowHandle, drzany)
                   Assert.Equal("Nesmie byť prázdne", chyba)
                   Assert.Equal(chyba, poEscape)
                   Assert.Equal("", potom)
                   Assert.True(tipPri)
                   Assert.False(tipPotom)
                   ' Two persons remain: the one inserted above and the one given a surname. The
                   ' row dropped with Escape left nothing behind.
                   Assert.Equal(2, CInt(Ui.Sql("select count(*) from T_Firmy_Osoby where KODfirmy = @p0", kod)))
                   Assert.Equal(0, CInt(Ui.Sql("select count(*) from T_Firmy_Osoby where KODfirmy = @p0 and Priezvisko is null", kod)))
                   zoznam.Close()
               End Sub)
    End Sub

    ' A firm changed by someone else since it was opened is not overwritten: the save fails
    ' with an error and the other change stays.
    <Fact>
    Public Sub Firm_ChangedMeanwhile_SaveIsRefused()
        Dim z = Ui.Mark("J09c")
        Dim kod = NovaFirma(z)
        Spusti(Sub()
                   Dim zoznam = ZoznamFiriem(z)
                   Dim f = OtvorFirmu(zoznam, kod)
                   ' Changes the city in the database after the form has loaded the firm, as
                   ' another user would.
                   Ui.Sql("update T_Firmy set Mesto = N'Poprad' where KodFirmy = @p0", kod)
                   f.MestoTextEdit.EditValue = "Martin"
                   Dim chyby As New List(Of String)
                   ' No answers are given. Error windows are collected into chyby instead, and
                   ' exactly one of them must mention a concurrency failure.
                   Ui.Answering(Sub() f.BT_ok.PerformClick(), {}, errors:=chyby)
                   Assert.Contains("Concurrency", chyby.Single())
                   Assert.True(f.Visible)
                   Assert.Equal("Poprad", Ui.Sql("select Mesto from T_Firmy where KodFirmy = @p0", kod))
                   ' Storno with Yes discards the form's edit; Poprad stays.
                   Ui.Answering(Sub() f.BT_storno.PerformClick(), "Yes")
                   zoznam.Close()
               End Sub)
    End Sub
#End Region

#Region "Files"
    ''' <summary>Points the stored files' root folder at a new folder, runs the test, and puts the setting back.</summary>
    Private Shared Sub SoSubormi(test As Action(Of String))
        ' A fresh folder under the temp path, named with a GUID in N form, so runs never share
        ' files. In Finally, the original root is restored and then this folder is deleted with
        ' all its contents.
        Dim root = IO.Path.Combine(IO.Path.GetTempPath(), "obdebex-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(root)
        Dim povodny = Ui.Sql("select RootAdresar from T_Cis_Ini where KodCisIni = 0")
        Ui.Sql("update T_Cis_Ini set RootAdresar = @p0 where KodCisIni = 0", root)
        Try
            test(root)
        Finally
            Ui.Sql("update T_Cis_Ini set RootAdresar = @p0 where KodCisIni = 0", povodny)
            IO.Directory.Delete(root, True)
        End Try
    End Sub

    Private Shared Function CestaSuboru(kodSubor As Integer) As String
        ' Full stored path from V_Subory, with backslashes turned into slashes, so it compares
        ' with paths built from root and '/' below.
        Return CStr(Ui.Sql("select SuborFull from V_Subory where KodSubor = @p0", kodSubor)).Replace("\", "/")
    End Function

    ' A file dropped on the firm's files is copied into the firm's folder and recorded; deleting
    ' it removes both. While no root folder is set, the drop is refused and leaves no record.
    <Fact>
    Public Sub FirmFiles_DropAndDelete_StoresAndRemovesTheFile()
        Dim z = Ui.Mark("J10")
        Dim kod = NovaFirma(z)
        SoSubormi(Sub(root)
                      ' The source file lies in the root itself, named after the mark with
                      ' underscores for spaces.
                      Dim zdroj = IO.Path.Combine(root, z.Replace(" ", "_") & ".txt")
                      IO.File.WriteAllText(zdroj, "obsah")
                      Spusti(Sub()
                                 Dim zoznam = ZoznamFiriem(z)
                                 Dim f = OtvorFirmu(zoznam, kod)
                                 Zalozka(f.grSubory)
                                 ' A drop event carrying the source path as FileDrop data, with
                                 ' Copy both allowed and chosen. OnDragDrop is protected, so it is
                                 ' invoked by reflection on the files grid instead of dragging
                                 ' with the mouse.
                                 Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {zdroj}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                                 Dim pusti = Sub() GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.grSubory, {drop})
                                 ' With no root folder set, the drop is refused with a message
                                 ' that is answered OK, and no file row appears.
                                 Ui.Sql("update T_Cis_Ini set RootAdresar = null where KodCisIni = 0")
                                 Ui.Answering(pusti, "OK")
                                 Assert.Equal(0, f.gwSubory.RowCount)
                                 Ui.Sql("update T_Cis_Ini set RootAdresar = @p0 where KodCisIni = 0", root)
                                 ' With the root back, the same drop stores the file.
                                 pusti()
                                 Assert.Equal(1, f.gwSubory.RowCount)
                                 Dim kodSubor = CInt(Ui.Sql("select KodSubor from T_Subory where KodFirmy = @p0", kod))
                                 Dim ulozeny = CestaSuboru(kodSubor)
                                 ' The copy lives under root/Firmy/<current year>/<firm key>/ and
                                 ' keeps the content.
                                 Assert.StartsWith(root & "/Firmy/" & Today.Year & "/" & kod & "/", ulozeny)
                                 Assert.Equal("obsah", IO.File.ReadAllText(ulozeny))
                                 f.gwSubory.FocusedRowHandle = 0
                                 ' The focused file is deleted after a Yes; the copy, its record
                                 ' and its grid row all go.
                                 Ui.Answering(Sub() f.btnZmazatSub.PerformClick(), "Yes")
                                 Assert.False(IO.File.Exists(ulozeny))
                                 Assert.Equal(0, CInt(Ui.Sql("select count(*) from T_Subory where KodFirmy = @p0", kod)))
                                 Assert.Equal(0, f.gwSubory.RowCount)
                                 f.Close()
                                 zoznam.Close()
                             End Sub)
                  End Sub)
    End Sub

    Private Shared Function NovySubor(kodFirmy As Integer, popis As String) As Integer
        ' Creates a record only, with no file on disk, made by the admin now; the largest KodSubor
        ' with this description is returned.
        Ui.Sql("insert into T_Subory (KodModul, KodFirmy, Popis, NazovSuboru, Vyt, DatVyt) values (1, @p0, @p1, N'a.txt', @p2, getdate())", kodFirmy, popis, Admin())
        Return CInt(Ui.Sql("select max(KodSubor) from T_Subory where Popis = @p0", popis))
    End Function

    ' The list of all stored files searches in their descriptions and names, and lists the files
    ' of the chosen type only.
    <Fact>
    Public Sub FilesList_Search_ShowsMatchingFiles()
        Dim z = Ui.Mark("J15")
        Dim kod = NovaFirma(z)
        Dim hladany = NovySubor(kod, z & " zmluva")
        Dim iny = NovySubor(kod, "J15 iný")
        ' For each file, one batch adds a file type named after the mark and the file key, sets it
        ' on the file through scope_identity(), and returns the new type key. ToArray runs the
        ' inserts now: Select alone is lazy, so it would run them only when typy is read, and
        ' again at each read.
        Dim typy = {hladany, iny}.Select(Function(s) CInt(Ui.Sql("insert into T_Cis_TypSubor (TypSubSkratka, TypSub) values ('J15', @p0); " &
            "update T_Subory set KodTypSubor = scope_identity() where KodSubor = @p1; select scope_identity()", z & s, s))).ToArray()
        Spusti(Sub()
                   Dim f = Ui.OpenScreen(Of F_Subory)(Function(m) m.btmSubory)
                   ' Keys of the rows the grid shows, in display order.
                   Dim kody = Function() Enumerable.Range(0, f.gwSubory.RowCount).Select(Function(r) CInt(f.gwSubory.GetRowCellValue(r, "KodSubor"))).ToArray()
                   f.vpFulltext.EditValue = z
                   ' The description search is applied with a refresh; the type filter below is
                   ' asserted with no refresh, as soon as it is set.
                   f.BT_obnovit.PerformClick()
                   Assert.Equal({hladany}, kody())
                   f.vpFulltext.EditValue = Nothing
                   ' typy(1) is the type given to the second file, so only that file is left.
                   f.vpTypSub.EditValue = typy(1)
                   Assert.Equal({iny}, kody())
                   f.vpTypSub.EditValue = Nothing
                   Assert.Subset(kody().ToHashSet(), {hladany, iny}.ToHashSet())
                   f.Close()
               End Sub)
    End Sub

    ' A file record opened from the files list puts its file on the clipboard, is edited and saved;
    ' the list shows the change.
    <Fact>
    Public Sub FileRecord_EditDescription_SavesAndRefreshesList()
        Dim z = Ui.Mark("J16")
        Dim kodSubor = NovySubor(NovaFirma(z), z)
        ' The temporary root makes the recorded path point into the test folder.
        SoSubormi(Sub(root) Spusti(Sub()
                   Dim f = Ui.OpenScreen(Of F_Subory)(Function(m) m.btmSubory)
                   f.vpFulltext.EditValue = z
                   f.BT_obnovit.PerformClick()
                   f.gwSubory.FocusedRowHandle = 0
                   f.btnZobrZaznSub.PerformClick()
                   Dim zaznam = Ui.OpenForm(Of F_Subor)()
                   Assert.Equal(kodSubor, CInt(zaznam.KODSubor))
                   Dim subor = CestaSuboru(kodSubor)
                   ' NovySubor made only the record, so the file is written at its recorded path
                   ' before it is copied to the clipboard.
                   IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(subor))
                   IO.File.WriteAllText(subor, "obsah")
                   ' Cleared first so that FileDrop data left over from earlier cannot satisfy the
                   ' check.
                   Clipboard.Clear()
                   zaznam.btnCopyClip.PerformClick()
                   ' The clipboard must hold exactly the stored path; without FileDrop data, ?.
                   ' yields Nothing and the comparison fails.
                   Assert.Equal({subor}, CType(Clipboard.GetData(DataFormats.FileDrop), String())?.Select(Function(c) c.Replace("\", "/")))
                   zaznam.PopisTextEdit.EditValue = z & " nový popis"
                   Ui.Answering(Sub() zaznam.BTOk.PerformClick())
                   Assert.False(zaznam.Visible)
                   Assert.Equal(z & " nový popis", Ui.Sql("select Popis from T_Subory where KodSubor = @p0", kodSubor))
                   ' Row 0 of the list already shows the new description, so the list was
                   ' refreshed after the save.
                   Assert.Equal(z & " nový popis", f.gwSubory.GetRowCellValue(0, "Popis"))
                   f.Close()
               End Sub))
    End Sub
#End Region

#Region "Persons and contacts"
    ' The persons list shows the firms' persons; "Zobraziť" opens the person's firm.
    <Fact>
    Public Sub PersonsList_ShowFirm_OpensThePersonsFirm()
        Dim z = Ui.Mark("J14")
        Dim kod = NovaFirma(z)
        Ui.Sql("insert into T_Firmy_Osoby (KODfirmy, Meno, Priezvisko) values (@p0, N'Peter', @p1)", kod, z)
        Dim osoba = CInt(Ui.Sql("select KODosoby from T_Firmy_Osoby where Priezvisko = @p0", z))
        Spusti(Sub()
                   Dim f = Ui.OpenScreen(Of F_FirmyOsobyZoznam)(Function(m) m.btnOsoby)
                   ' The row is located by the person's key, and it carries the firm's name.
                   Dim riadok = f.gwOsoby.LocateByValue("KODosoby", osoba)
                   Assert.Equal(z, f.gwOsoby.GetRowCellValue(riadok, "NazovFirmy"))
                   f.gwOsoby.FocusedRowHandle = riadok
                   f.B_zobrazit.PerformClick()
                   Dim firma = Ui.OpenForm(Of F_Firma)()
                   Assert.Equal(kod, firma.Kodfirmy)
                   ' The firm has only this person, so the person is the first row of the firm's
                   ' persons grid.
                   Assert.Equal(z, firma.gwOsoby.GetRowCellValue(0, "Priezvisko"))
                   firma.Close()
                   f.Close()
               End Sub)
    End Sub

    ' The contacts list filters by firm and by state (finished or not), and shows a contact's date
    ' without its time; an open contact with a reminder and no value in Ukončené is painted without an
    ' error window.
    <Fact>
    Public Sub ContactsList_FilterByFirmAndState_ShowsMatchingContacts()
        Dim z = Ui.Mark("J11")
        Dim kod = NovaFirma(z)
        Dim otvoreny = NovyKontakt(kod, z & " otvorený")
        ' An open contact with a reminder and a null Ukoncene: the case that must be painted
        ' without an error window.
        Ui.Sql("update T_Firmy_Kontakty set Pripominat = 1, Ukoncene = null where KodKont = @p0", otvoreny)
        Dim ukonceny = NovyKontakt(kod, z & " ukončený", ukoncene:=True)
        ' The finished contact is dated today at 10:00, so the date column must drop the time.
        Ui.Sql("update T_Firmy_Kontakty set Datum = @p0 where KodKont = @p1", Today.AddHours(10), ukonceny)
        Spusti(Sub()
                   Dim f = Ui.OpenScreen(Of F_FirmyKontaktyZoznam)(Function(m) m.btnKontakty)
                   f.vpNazovFirmy.EditValue = z
                   f.BT_obnovit.PerformClick()
                   ' Lets the grid paint its rows before they are counted.
                   Ui.Pump()
                   Assert.Equal(2, f.gwKontakty.RowCount)
                   ' The state filter set to 2 leaves just the finished contact.
                   f.vpStav.EditValue = 2
                   Assert.Equal(1, f.gwKontakty.RowCount)
                   Assert.Equal(ukonceny, CInt(f.gwKontakty.GetRowCellValue(0, "KodKont")))
                   ' Shown as today's short date in the current culture, without the 10:00.
                   Assert.Equal(Today.ToString("d"), f.gwKontakty.GetRowCellDisplayText(0, f.colDatum))
                   f.Close()
               End Sub)
    End Sub

    ' A new contact whose firm's first letters are typed (in small letters, after its list opened with F4
    ' was closed with Escape), whose person is then picked in its drop-down, which offers that firm's
    ' persons, whose type is picked in its list opened with F4, and whose date and time are
    ' typed (today's date, with dots, into the empty date that shows today), with a reminder two hours
    ' ahead, is saved with its date, time and reminder time, and opened again from the list shows both
    ' and saves its description unchanged.
    <Fact>
    Public Sub Contact_NewWithReminder_SavesReminderTime()
        Dim z = Ui.Mark("J12")
        Dim kod = NovaFirma(z)
        Ui.Sql("insert into T_Firmy_Osoby (KODfirmy, Meno, Priezvisko) values (@p0, N'Ján', @p1)", kod, z)
        ' Captured once, so the date typed and the dates asserted are the same.
        Dim den = Today
        Spusti(Sub()
                   Dim zoznam = Ui.OpenScreen(Of F_FirmyKontaktyZoznam)(Function(m) m.btnKontakty)
                   Dim typOtvoreny = False
                   Ui.Answering(Sub() zoznam.B_pridat.PerformClick(),
                                Ui.InDialog(Of F_FirmaKontakt)(Sub(f)
                                                                   f.PripominatCheckEdit.Checked = True
                                                                   f.MiestoTextEdit.EditValue = "Košice"
                                                                   f.PopisRichTextBox.Text = z
                                                                   ' A click at (8, 10) puts the caret at each editor's
                                                                   ' left. The short date is typed key by key, with
                                                                   ' each dot sent as the key name period, and '10'
                                                                   ' typed as the time gives 10:00. In the firm edit,
                                                                   ' F4 opens its list and Escape closes it before the
                                                                   ' first eight characters of the mark are typed in
                                                                   ' lowercase, spaces as space, and Tab accepts the
                                                                   ' firm; the mark must be at least 8 characters long.
                                                                   ' The person drop-down then opens, and Return takes
                                                                   ' the person it offers first.
                                                                   UiInput.Steps(f, Sub() UiInput.Click(f.DatumDateEdit, New Drawing.Point(8, 10)),
                                                                                 Sub() UiInput.Press(den.ToString("d").Select(Function(c) If(c = "."c, "period", c.ToString())).ToArray()),
                                                                                 Sub() UiInput.Click(f.CasKontaktuTimeEdit, New Drawing.Point(8, 10)),
                                                                                 Sub() UiInput.Press("1", "0"),
                                                                                 Sub() UiInput.Click(f.eKodFirmy, New Drawing.Point(8, 10)),
                                                                                 Sub() UiInput.Press("F4"),
                                                                                 Sub() UiInput.Press("Escape"),
                                                                                 Sub() UiInput.Press(z.ToLower().Substring(0, 8).Select(Function(c) If(c = " "c, "space", c.ToString())).Concat({"Tab"}).ToArray()),
                                                                                 Sub() UiInput.OpenDropDown(f.KodOsobyGridLookUpEdit),
                                                                                 Sub() UiInput.Press("Return"),
                                                                                 Sub() UiInput.Click(f.KodTypKontLookUpEdit, New Drawing.Point(8, 10)),
                                                                                 Sub() UiInput.Press("F4"),
                                                                                 Sub()
                                                                                     ' F4 must have opened the type list, as the ComboBox
                                                                                     ' inside the lookup edit shows; Down and Return then
                                                                                     ' pick an entry, so KodTypKont is set.
                                                                                     typOtvoreny = Ui.AllControls(f.KodTypKontLookUpEdit).OfType(Of ComboBox)().Single().DroppedDown
                                                                                     UiInput.Press("Down", "Return")
                                                                                 End Sub,
                                                                                 Sub() UiInput.Click(f.MiestoTextEdit),
                                                                                 Sub()
                                                                                     ' Two hours ahead of the 10:00 contact gives a
                                                                                     ' reminder at 8:00, asserted below as
                                                                                     ' den.AddHours(8).
                                                                                     f.PredstihComboBoxEdit.EditValue = "2 hodiny vopred"
                                                                                     f.BT_ok.PerformClick()
                                                                                 End Sub)
                                                               End Sub))
                   Dim kont = CInt(Ui.Sql("select KodKont from T_Firmy_Kontakty where Popis = @p0", z))
                   Assert.Equal(kod, CInt(Ui.Sql("select KodFirmy from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   Assert.Equal(z, Ui.Sql("select Priezvisko from T_Firmy_Osoby where KODosoby = (select KodOsoby from T_Firmy_Kontakty where KodKont = @p0)", kont))
                   Assert.True(CBool(Ui.Sql("select Pripominat from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   Assert.True(typOtvoreny)
                   Assert.NotEqual(DBNull.Value, Ui.Sql("select KodTypKont from T_Firmy_Kontakty where KodKont = @p0", kont))
                   ' The contact is stored at 10:00 on the typed day.
                   Assert.Equal(den.AddHours(10), CDate(Ui.Sql("select Datum from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   Assert.Equal(den.AddHours(8), CDate(Ui.Sql("select DatCasPripom from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   Assert.Equal(Admin(), CInt(Ui.Sql("select KontaktKto from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   ' The description is also stored as rich text, which contains the typed text.
                   Assert.Contains(z, CStr(Ui.Sql("select PopisRtf from T_Firmy_Kontakty where KodKont = @p0", kont)))
                   ' The list focuses the new contact, so Zobraziť below opens it.
                   Assert.Equal(kont, CInt(zoznam.gwKontakty.GetFocusedRowCellValue("KodKont")))
                   zoznam.B_zobrazit.PerformClick()
                   Dim znova = Ui.OpenForm(Of F_FirmaKontakt)()
                   ' Reopened, the contact shows its time and the lead that matches the stored
                   ' times.
                   Assert.Equal("10:00", znova.CasKontaktuTimeEdit.Text)
                   Assert.Equal("2 hodiny vopred", znova.PredstihComboBoxEdit.EditValue)
                   znova.BT_ok.PerformClick()
                   ' Saving again leaves the description as it was.
                   Assert.Equal(z, Ui.Sql("select Popis from T_Firmy_Kontakty where KodKont = @p0", kont))
                   zoznam.Close()
                   ' the reminder, due today, would pop up in the tests after this one
                   Ui.Sql("update T_Firmy_Kontakty set Pripominat = 0 where KodKont = @p0", kont)
               End Sub)
    End Sub

    ' A contact reopened from its firm shows its reminder's lead; an edit is saved and the
    ' reminder stays.
    <Fact>
    Public Sub Contact_EditFromFirm_KeepsReminderAndSavesChange()
        Dim z = Ui.Mark("J12e")
        Dim kod = NovaFirma(z)
        ' Five days ahead at midnight, with a reminder at 6:00 on that day.
        Dim den = Today.AddDays(5)
        Ui.Sql("insert into T_Firmy_Kontakty (KodFirmy, Popis, Datum, KodVyt, Ukoncene, Pripominat, DatCasPripom, KontaktKto) values (@p0, @p1, @p2, @p3, 0, 1, @p4, @p3)",
               kod, z, den, Admin(), den.AddHours(6))
        Spusti(Sub()
                   Dim zoznam = ZoznamFiriem(z)
                   Dim firma = OtvorFirmu(zoznam, kod)
                   ' The contacts grid sits on a tab, which is brought to the front before its row
                   ' is focused.
                   Zalozka(firma.grKontakty)
                   firma.gwKontakty.FocusedRowHandle = 0
                   Ui.Answering(Sub() firma.btnZobrKont.PerformClick(),
                                Ui.InDialog(Of F_FirmaKontakt)(Sub(f)
                                                                   Assert.True(f.PripominatCheckEdit.Checked)
                                                                   ' The contact's time is midnight and shows as an
                                                                   ' empty time; the lead is then shown as a fixed hour
                                                                   ' on the contact's day.
                                                                   Assert.Equal("", f.CasKontaktuTimeEdit.Text)
                                                                   Assert.Equal("V deň kontaktu o 6:00", f.PredstihComboBoxEdit.EditValue)
                                                                   f.MiestoTextEdit.EditValue = "Prešov"
                                                                   f.BT_ok.PerformClick()
                                                               End Sub))
                   Assert.Equal("Prešov", Ui.Sql("select Miesto from T_Firmy_Kontakty where KodFirmy = @p0", kod))
                   ' Saving the changed place leaves the reminder at 6:00.
                   Assert.Equal(den.AddHours(6), CDate(Ui.Sql("select DatCasPripom from T_Firmy_Kontakty where KodFirmy = @p0", kod)))
                   firma.Close()
                   zoznam.Close()
               End Sub)
    End Sub

    ' The reminder window lists the user's due contacts; "Odložiť 1 hod." moves one an hour on,
    ' "Hotovo" finishes another.
    <Fact>
    Public Sub Reminders_SnoozeAndDone_UpdateTheContacts()
        Dim z = Ui.Mark("J13")
        Dim kod = NovaFirma(z)
        ' Both reminders fell due five minutes ago, so the window lists them.
        Dim odlozit = NovyKontakt(kod, z & " a", Now.AddMinutes(-5))
        Dim hotovo = NovyKontakt(kod, z & " b", Now.AddMinutes(-5))
        Spusti(Sub()
                   ' The window is created and shown directly, with the main form passed in.
                   Dim okno As New F_Pripomienka(Ui.Main())
                   okno.Show()
                   ' The window has one GridControl, whose main view is the GridView used to focus
                   ' rows by key.
                   Dim grid = Ui.AllControls(okno).OfType(Of DevExpress.XtraGrid.GridControl)().Single()
                   Dim gw = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                   ' Finds a button of the window by its exact caption.
                   Dim tlacidlo = Function(text As String) Ui.AllControls(okno).OfType(Of DevExpress.XtraEditors.SimpleButton)().Single(Function(b) b.Text = text)
                   gw.FocusedRowHandle = gw.LocateByValue("KodKont", odlozit)
                   tlacidlo("Odložiť 1 hod.").PerformClick()
                   Dim termin = CDate(Ui.Sql("select DatCasPripom from T_Firmy_Kontakty where KodKont = @p0", odlozit))
                   ' Snoozing puts the reminder about an hour from now; the range allows five
                   ' minutes either way.
                   Assert.InRange(termin, Now.AddMinutes(55), Now.AddMinutes(65))
                   gw.FocusedRowHandle = gw.LocateByValue("KodKont", hotovo)
                   tlacidlo("Hotovo").PerformClick()
                   ' Hotovo finishes the contact and turns its reminder off.
                   Assert.True(CBool(Ui.Sql("select Ukoncene from T_Firmy_Kontakty where KodKont = @p0", hotovo)))
                   Assert.False(CBool(Ui.Sql("select Pripominat from T_Firmy_Kontakty where KodKont = @p0", hotovo)))
                   ' The window may already be disposed after Hotovo; while it lives, neither
                   ' contact may still be in its grid (LocateByValue below 0).
                   If Not okno.IsDisposed Then
                       Assert.True(gw.LocateByValue("KodKont", odlozit) < 0 AndAlso gw.LocateByValue("KodKont", hotovo) < 0)
                       okno.Close()
                   End If
               End Sub)
    End Sub
#End Region

End Class
