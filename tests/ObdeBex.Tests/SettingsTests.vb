Public Class SettingsTests
    ' "Užívatelia" lists the accounts; Pridať opens F_Uzivatel, whose OK saves the new account, also while
    ' the list filtered by the new login is still empty.
    <Fact>
    Public Sub Users_AddThroughDialog_SavedAndListed()
        Dim login = "u" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_Uzivatelia)(Function(m) m.btnUzivatelia)
                   Assert.True(f.gwUzivatelia.RowCount > 0)
                   f.colLogin.FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Login] = '" & login & "'")
                   Assert.Equal(0, f.gwUzivatelia.RowCount)
                   Ui.Answering(Sub() f.B_pridat.PerformClick(),
                                Ui.InDialog(Of F_Uzivatel)(Sub(d)
                                                               d.eMeno.EditValue = "Nový " & login
                                                               d.eLogin.EditValue = login
                                                               d.PristProgramCheckEdit.EditValue = True
                                                               d.PristTrzbyLookUpEdit.EditValue = 1
                                                               d.BT_ok.PerformClick()
                                                           End Sub))
                   f.BT_obnovit.PerformClick()
                   Assert.Contains(login, Enumerable.Range(0, f.gwUzivatelia.RowCount).Select(Function(i) CStr(f.gwUzivatelia.GetRowCellValue(i, "Login"))))
               End Sub)
        Assert.Equal(1, Ui.Sql("select count(*) from T_Uzivatelia where Login = @p0 and Meno = @p1 and PristProgram = 1 and Aktiv = 1 and PristTrzby = 1", login, "Nový " & login))
    End Sub

    ' Rule: F_Uzivatel refuses to save without a name; leaving it then drops the new account.
    <Fact>
    Public Sub Users_WithoutName_NotSaved()
        Dim login = "u" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Dim shown As List(Of String) = Nothing
        Dim ostalOtvoreny As Boolean
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_Uzivatelia)(Function(m) m.btnUzivatelia)
                   f.gwUzivatelia.FocusedRowHandle = 0
                   shown = Ui.Answering(Sub() f.B_pridat.PerformClick(),
                                        Ui.InDialog(Of F_Uzivatel)(Sub(d)
                                                                       d.eLogin.EditValue = login
                                                                       d.BT_ok.PerformClick()
                                                                       ostalOtvoreny = d.Visible
                                                                       d.BT_storno.PerformClick()
                                                                   End Sub), "OK", "Yes")
               End Sub)
        Assert.True(ostalOtvoreny)
        Assert.Equal(2, shown.Count)
        Assert.Equal(0, Ui.Sql("select count(*) from T_Uzivatelia where Login = @p0", login))
    End Sub

    ' Rule: Zmazať deletes the focused account after asking; one that other rows refer to stays, and the user is told to deactivate it.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Users_Delete_LinkedAccountStays(naviazany As Boolean)
        Dim login = SessionTests.NewUser()
        If naviazany Then Ui.Sql("insert into T_Firmy_Kontakty (Popis, KodVyt) values ('J43', @p0)", SessionTests.UserCode(login))
        Dim shown As List(Of String) = Nothing
        Ui.Run(Sub()
                   Dim f = Ui.OpenScreen(Of F_Uzivatelia)(Function(m) m.btnUzivatelia)
                   f.BT_obnovit.PerformClick()
                   f.gwUzivatelia.FocusedRowHandle = Enumerable.Range(0, f.gwUzivatelia.RowCount).Single(Function(i) CStr(f.gwUzivatelia.GetRowCellValue(i, "Login")) = login)
                   ' The popup menu's Zmazať, as its click raises it.
                   shown = Ui.Answering(Sub() UiRibbon.ClickMenuItem(f.btmZmazat), If(naviazany, {"Yes", "OK"}, {"Yes"}))
               End Sub)
        Assert.Equal(If(naviazany, 2, 1), shown.Count)
        If naviazany Then Assert.Contains("nie je možné zmazať", shown(1))
        Assert.Equal(If(naviazany, 1, 0), Ui.Sql("select count(*) from T_Uzivatelia where Login = @p0", login))
    End Sub

    ' Nastavenia > "Rôzne" (F_Cis_Ini) saves the automatic import schedule and folders in T_Cis_Ini.
    <Fact>
    Public Sub ProgramSettings_Save_StoresScheduleInCisIni()
        Try
            Ui.Run(Sub()
                       Dim f = CType(Nastavenia(Function(c) c.NavBarItem1), F_Cis_Ini)
                       f.RunAutoImportCheckEdit.EditValue = True
                       f.AutoImportHodinaTextEdit.EditValue = 5
                       f.AutoImportMinutaTextEdit.EditValue = 30
                       f.eAutoRok1.EditValue = "2009"
                       f.eKalkAdr.EditValue = "/tmp/kalk"
                       Assert.Empty(Ui.Answering(Sub() f.btnUlozit.PerformClick()))
                   End Sub)
            Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_Ini where KodCisIni = 0 and RunAutoImport = 1 and AutoImportHodina = 5 and AutoImportMinuta = 30 and AutoImportRok1 = '2009' and KalkAdr = '/tmp/kalk'"))
        Finally
            Ui.Sql("update T_Cis_Ini set RunAutoImport = 0, AutoImportHodina = 22, AutoImportMinuta = 0, AutoImportRok1 = @p0, KalkAdr = null where KodCisIni = 0", CStr(Today.Year))
        End Try
    End Sub

    ' Rule: the costing folder is always required; hour, minute and year 1 only while the automatic import is on.
    <Theory>
    <InlineData(False, 5, Nothing)>
    <InlineData(True, Nothing, "/tmp/kalk")>
    Public Sub ProgramSettings_MissingRequired_NotSaved(autoImport As Boolean, hodina As Object, kalkAdr As String)
        Dim povodne = Ui.Sql("select AutoImportMinuta from T_Cis_Ini where KodCisIni = 0")
        Ui.Run(Sub()
                   Dim f = CType(Nastavenia(Function(c) c.NavBarItem1), F_Cis_Ini)
                   f.RunAutoImportCheckEdit.EditValue = autoImport
                   f.AutoImportHodinaTextEdit.EditValue = hodina
                   f.AutoImportMinutaTextEdit.EditValue = 17
                   f.eKalkAdr.EditValue = kalkAdr
                   Dim shown = Ui.Answering(Sub() f.btnUlozit.PerformClick(), "OK")
                   Assert.Contains("doplnte povinné údaje", String.Join(vbLf, shown))
               End Sub)
        Assert.Equal(povodne, Ui.Sql("select AutoImportMinuta from T_Cis_Ini where KodCisIni = 0"))
    End Sub

    ' Rule: saving the settings is optimistic; a row changed meanwhile (an import took the lock) is not overwritten.
    <Fact>
    Public Sub ProgramSettings_RowChangedMeanwhile_NotOverwritten()
        Dim povodne = Ui.Sql("select KalkAdr from T_Cis_Ini where KodCisIni = 0")
        Try
            Ui.Run(Sub()
                       Dim f = CType(Nastavenia(Function(c) c.NavBarItem1), F_Cis_Ini)
                       f.eKalkAdr.EditValue = "/tmp/stare"
                       Ui.Sql("update T_Cis_Ini set BeziImport = 1, KtoImport = @p0, KedyImport = getdate() where KodCisIni = 0", SessionTests.UserCode("admin"))
                       Dim chyby As New List(Of String)
                       Ui.Answering(Sub() f.btnUlozit.PerformClick(), {}, errors:=chyby)
                       Assert.Single(chyby)
                   End Sub)
            Assert.Equal(True, Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0"))
            Assert.Equal(povodne, Ui.Sql("select KalkAdr from T_Cis_Ini where KodCisIni = 0"))
        Finally
            Ui.Sql("update T_Cis_Ini set BeziImport = 0, KtoImport = null, KedyImport = null where KodCisIni = 0")
        End Try
    End Sub

    ' "Pripojovacie reťazce POHODA" (F_PripRetazce) adds a company's connection string for a year;
    ' Tab goes from Pridať (past Uložiť) to the new row's drop-down company cell, whose first typed key opens
    ' its editor; the company is typed there and Tab goes on to the year, as a user types them.
    <Fact>
    Public Sub ConnectionStrings_Add_Saved()
        Dim retazec = "Data Source=" & Ui.Server & ";Initial Catalog=Pohoda2;J45=" & Guid.NewGuid().ToString("N")
        Dim f As F_PripRetazce = Nothing
        Dim hotovo As Threading.ManualResetEvent = Nothing
        Ui.Run(Sub()
                   f = CType(Nastavenia(Function(c) c.NavBarItem2), F_PripRetazce)
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(f.btnPridat),
                                          Sub() UiInput.Press("Tab", "Tab"),
                                          Sub() UiInput.Press("b", "e", "t", "a", "Tab"),
                                          Sub() UiInput.Press("1", "9", "9", "9", "Tab"),
                                          Sub() f.gwPripRet.SetFocusedRowCellValue(f.colPripRetazec, retazec))
               End Sub)
        Assert.True(hotovo.WaitOne(20000))
        Ui.Run(Sub() Assert.Empty(Ui.Answering(Sub() f.BT_ulozit.PerformClick())))
        Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_PripRet where Spol = 2 and Rok = 1999 and PripRetazec = @p0", retazec))
    End Sub

    ' "Typy firmy" (F_Cis_TypyFirmy) adds a firm type and deletes it again.
    <Fact>
    Public Sub FirmTypes_AddThenDelete_Saved()
        Dim typ = Ui.Mark("J46")
        Ui.Run(Sub()
                   Dim f = CType(Nastavenia(Function(c) c.btmTypyFirmy), F_Cis_TypyFirmy)
                   f.btnPridat.PerformClick()
                   f.gwTypyFirmy.SetFocusedRowCellValue(f.colTypFirmy, typ)
                   f.gwTypyFirmy.SetFocusedRowCellValue(f.colTypFirmySkratka, "J46")
                   Assert.Empty(Ui.Answering(Sub() f.BT_ulozit.PerformClick()))
                   Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_TypyFirmy where TypFirmy = @p0", typ))
                   f.gwTypyFirmy.FocusedRowHandle = Enumerable.Range(0, f.gwTypyFirmy.RowCount).Single(Function(i) CStr(f.gwTypyFirmy.GetRowCellValue(i, f.colTypFirmy)) = typ)
                   Ui.Answering(Sub() f.btmZmazat.PerformClick(), "Yes")
                   Assert.Empty(Ui.Answering(Sub() f.BT_ulozit.PerformClick()))
               End Sub)
        Assert.Equal(0, Ui.Sql("select count(*) from T_Cis_TypyFirmy where TypFirmy = @p0", typ))
    End Sub

    ' "Moduly a typy súborov": new file types from the Typy súborov dialog (saved and reloaded into the
    ' program's lists), then two new modules, the first with two of them and the second with one, whose first
    ' letters (in small letters) are typed into its cell and taken by a click below the rows, which closes the
    ' cell's editor; saved by Uložiť. Opened again, each module lists its own types, Vymazať deletes a type,
    ' not its module, and a type changed with Down in its cell and left with Escape is saved unchanged.
    <Fact>
    Public Sub Modules_NewFileTypeAndModule_Saved()
        Dim typ = Ui.Mark("J47")
        Dim kodModul = 1000 + New Random().Next(100000), druhyModul = kodModul + 200000
        Dim f As F_Moduly = Nothing, a = 0, b = 0, hotovo As Threading.ManualResetEvent = Nothing, otvoreny = True, hlasenia As List(Of String) = Nothing
        Dim tretiModul = kodModul + 400000, bezKodu As List(Of String) = Nothing, sKodom As List(Of String) = Nothing, znova As List(Of String) = Nothing, opat As List(Of String) = Nothing, poEscape As List(Of String) = Nothing, zhoda = False, chyba As Exception = Nothing
        Ui.Run(Sub()
                   f = CType(Nastavenia(Function(c) c.btmModuly), F_Moduly)
                   Ui.Answering(Sub() f.btnTypySuborov.PerformClick(),
                                Ui.InDialog(Of F_TypySuborov)(Sub(d)
                                                                  For Each t In {typ, typ & "b"}
                                                                      d.gwTypySuborov.AddNewRow()
                                                                      d.gwTypySuborov.SetFocusedRowCellValue(d.colTypSub, t)
                                                                      d.gwTypySuborov.SetFocusedRowCellValue(d.colTypSubSkratka, "J47")
                                                                  Next
                                                                  d.BTOk.PerformClick()
                                                              End Sub))
                   Assert.Single(F_Main.ParamProg.DSCis.Tables("T_Cis_TypSubor").Select("TypSub = '" & typ & "'"))
                   a = CInt(Ui.Sql("select KodTypSub from T_Cis_TypSubor where TypSub = @p0", typ))
                   b = CInt(Ui.Sql("select KodTypSub from T_Cis_TypSubor where TypSub = @p0", typ & "b"))
                   Ui.Answering(Sub()
                                    For Each modul In {({kodModul, a, b}), ({druhyModul})}
                                        f.btbPridatModul.PerformClick()
                                        f.gwModuly.SetFocusedRowCellValue(f.colKodModul, modul(0))
                                        f.gwModuly.SetFocusedRowCellValue(f.colModulSkratka, "J47")
                                        f.gwModuly.SetFocusedRowCellValue(f.colModul, typ)
                                        For Each kodTyp In modul.Skip(1)
                                            f.btnPridatTyp.PerformClick()
                                            f.gwTypySuborov.SetFocusedRowCellValue(f.colKodTypSub, kodTyp)
                                        Next
                                    Next
                                    f.btnPridatTyp.PerformClick()
                                End Sub)
                   Dim bunky = Ui.AllControls(f.grTypySuborov).OfType(Of DataGridView)().Single()
                   Dim bunka = bunky.GetCellDisplayRectangle(bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is f.colKodTypSub).Index, bunky.CurrentCell.RowIndex, False)
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(bunky, New Drawing.Point(bunka.X + 5, bunka.Y + 5)),
                                          Sub() UiInput.Press(typ.ToLower().Substring(0, 8).Select(Function(c) If(c = " "c, "space", c.ToString())).ToArray()),
                                          Sub() UiInput.Click(bunky, New Drawing.Point(bunka.X + 5, bunka.Bottom + 20)),
                                          Sub() otvoreny = bunky.Controls.OfType(Of DevExpress.XtraEditors.LookUpEdit)().Any(),
                                          Sub() Ui.Answering(Sub() f.BT_ulozit.PerformClick()))
               End Sub)
        Assert.True(hotovo.WaitOne(20000))
        Assert.False(otvoreny)
        Ui.Run(Sub()
                   f = CType(Nastavenia(Function(c) c.btmModuly), F_Moduly)
                   Assert.Equal({a}, TypyModulu(f, druhyModul))
                   Assert.Equal({a, b}, TypyModulu(f, kodModul))
                   f.gwTypySuborov.FocusedRowHandle = Array.IndexOf(TypyModulu(f, kodModul), b)
                   f.btnZmazatTyp.PerformClick()
                   Assert.Empty(Ui.Answering(Sub() f.BT_ulozit.PerformClick()))
                   TypyModulu(f, druhyModul)
                   Dim bunky = Ui.AllControls(f.grTypySuborov).OfType(Of DataGridView)().Single()
                   Dim bunka = bunky.GetCellDisplayRectangle(bunky.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is f.colKodTypSub).Index, 0, False)
                   ' The user clicks the Kód modulu cell of the focused module row, types the code (none: the cell is not clicked) and clicks Uložiť; the windows shown meanwhile are answered (a failure is kept, as a step's own would end the run).
                   Dim moduly = Ui.AllControls(f.grModuly).OfType(Of DataGridView)().Single()
                   Dim ulozit = Function(kod As String, odpovede As Object()) As List(Of String)
                                    Try
                                        Return Ui.Answering(Sub()
                                                                If kod IsNot Nothing Then
                                                                    UiInput.Click(moduly, moduly.GetCellDisplayRectangle(moduly.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.Tag Is f.colKodModul).Index, moduly.CurrentCell.RowIndex, False).Location + New Drawing.Size(5, 5))
                                                                    Ui.Pump(300)
                                                                    UiInput.Press(kod.Select(Function(c) c.ToString()).ToArray())
                                                                End If
                                                                UiInput.Click(f.BT_ulozit)
                                                                Ui.Pump(1000)
                                                            End Sub, odpovede)
                                    Catch ex As Exception
                                        chyba = ex
                                        Return Nothing
                                    End Try
                                End Function
                   hotovo = UiInput.Steps(f, Sub() UiInput.Click(bunky, New Drawing.Point(bunka.X + 5, bunka.Y + 5)),
                                          Sub() UiInput.Press("Down"), Sub() UiInput.Press("Escape"),
                                          Sub() hlasenia = Ui.Answering(Sub() f.BT_ulozit.PerformClick()),
                                          Sub()
                                              f.btbPridatModul.PerformClick()
                                              f.gwModuly.SetFocusedRowCellValue(f.colModul, typ)
                                          End Sub,
                                          Sub() bezKodu = ulozit("", {"OK"}),
                                          Sub() sKodom = ulozit(CStr(tretiModul), {}),
                                          Sub()
                                              f.btbPridatModul.PerformClick()
                                              f.gwModuly.SetFocusedRowCellValue(f.colKodModul, tretiModul)
                                              f.gwModuly.SetFocusedRowCellValue(f.colModul, typ)
                                          End Sub,
                                          Sub() znova = ulozit("", {"OK"}),
                                          Sub() opat = ulozit(Nothing, {"OK"}),
                                          Sub() UiInput.Press("Escape"),
                                          Sub()
                                              zhoda = Object.Equals(f.gwModuly.GetFocusedRowCellValue(f.colKodModul), CType(f.BS_Moduly.Current, DataRowView)("KodModul"))
                                              poEscape = ulozit("", {})
                                          End Sub)
               End Sub)
        Assert.True(hotovo.WaitOne(30000))
        Assert.Null(chyba)
        Assert.Empty(hlasenia)
        ' a module row without its code shows its box once as Uložiť is clicked and keeps the focus: the code typed into it then, Uložiť stores it
        Assert.Single(bezKodu)
        Assert.Empty(sKodom)
        Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_Moduly where KodModul = @p0 and Modul = @p1", tretiModul, typ))
        ' another one with the code of the one saved shows its box once for each Uložiť; dropped by Escape (the focus back on the module whose types are shown), Uložiť then shows nothing and stores the rest unchanged
        Assert.Single(znova)
        Assert.Single(opat)
        Assert.True(zhoda)
        Assert.Empty(poEscape)
        Assert.Equal(3, Ui.Sql("select count(*) from T_Cis_Moduly where Modul = @p0", typ))
        Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_TypSubor where TypSub = @p0 and TypSubSkratka = 'J47'", typ))
        Assert.Equal(2, Ui.Sql("select count(*) from T_Cis_Moduly where KodModul in (@p0, @p1) and Modul = @p2", kodModul, druhyModul, typ))
        Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_ModulTypSubor where KodModul = @p0", kodModul))
        Assert.Equal(1, Ui.Sql("select count(*) from T_Cis_ModulTypSubor where KodModul = @p0 and KodTypSub = @p1", druhyModul, a))
    End Sub

#Region "Helpers"
    ''' <summary>Focuses the module's row in F_Moduly's upper grid; returns the file types its lower grid then lists, in order.</summary>
    Private Shared Function TypyModulu(f As F_Moduly, kodModul As Integer) As Integer()
        f.gwModuly.FocusedRowHandle = Enumerable.Range(0, f.gwModuly.RowCount).Single(Function(i) CInt(f.gwModuly.GetRowCellValue(i, f.colKodModul)) = kodModul)
        Return Enumerable.Range(0, f.gwTypySuborov.RowCount).Select(Function(i) CInt(f.gwTypySuborov.GetRowCellValue(i, f.colKodTypSub))).ToArray()
    End Function

    ''' <summary>Opens Nastavenia (F_Ciselniky) from the ribbon and clicks a link of its navigation; returns the form shown beside it.</summary>
    Private Shared Function Nastavenia(link As Func(Of F_Ciselniky, DevExpress.XtraNavBar.NavBarItem)) As Form
        UiRibbon.Click(Ui.Main().btnNastavenia)
        Dim c = Ui.OpenForm(Of F_Ciselniky)()
        Dim item = link(c)
        Dim button = Ui.AllControls(c.NavBarControl1).OfType(Of Button).Single(Function(b) CType(b.Tag, DevExpress.XtraNavBar.NavBarItemLink).Item Is item)
        ' An editor left with changes by an earlier test asks before it closes.
        Ui.Answering(Sub() button.PerformClick(), {"Yes"}, ifAsked:=True)
        Return CType(c.SplitContainerControl1.Panel2.Controls(0), Form)
    End Function

#End Region
End Class
