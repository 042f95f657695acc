Public Class SessionTests
    ' Log in through F_login; F_Main opens for that user.
    <Fact>
    Public Sub Login_OpensMainWindowForTheUser()
        Ui.Run(Sub()
                   Dim login As New F_login()
                   login.Show()
                   login.T_server.EditValue = Ui.Server
                   login.T_databaza.EditValue = "ObdeBex"
                   login.T_login.EditValue = "admin"
                   login.T_heslo.EditValue = "admin"
                   login.B_ok.PerformClick()
                   Ui.Pump()
                   Dim main = Ui.OpenForm(Of F_Main)()
                   Assert.NotNull(main)
                   Assert.False(login.Visible)
                   Assert.Equal("admin", login.P_user_login)
               End Sub)
    End Sub

    ' Rule: an account without PristProgram, a wrong password or an empty password opens no main window.
    <Theory>
    <InlineData(False, "pw", "Neúspešné prihlásenie")>
    <InlineData(True, "wrong", "Neúspešné prihlásenie")>
    <InlineData(True, "", "Login alebo heslo nie je zadané")>
    Public Sub Login_WithoutAccess_IsRefused(pristProgram As Boolean, heslo As String, sprava As String)
        Dim login = NewUser(pristProgram:=pristProgram)
        Ui.Run(Sub()
                   Dim before = Application.OpenForms.OfType(Of F_Main).Count()
                   Dim f As New F_login()
                   f.Show()
                   f.T_server.EditValue = Ui.Server
                   f.T_databaza.EditValue = "ObdeBex"
                   f.T_login.EditValue = login
                   f.T_heslo.EditValue = heslo
                   Dim chyby As New List(Of String)
                   Dim shown = Ui.Answering(Sub() f.B_ok.PerformClick(), {"OK"}, errors:=chyby, ifAsked:=True)
                   Assert.Contains(sprava, String.Join(vbLf, shown.Concat(chyby)))
                   Assert.Equal(before, Application.OpenForms.OfType(Of F_Main).Count())
                   f.Dispose()
               End Sub)
    End Sub

    ' Rule: a server that takes the connection but never answers ends the login with an error
    ' within the connect timeout, rather than holding the login form.
    <Fact>
    Public Sub Login_ServerNotAnswering_ShowsError()
        Dim tichy As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        tichy.Start()
        ' After 40 s the listener closes, which resets the waiting connection, so a login that waits without end returns.
        Using koniec As New Threading.Timer(Sub(s) tichy.Stop(), Nothing, 40000, Threading.Timeout.Infinite)
            Ui.Run(Sub()
                       Dim f As New F_login()
                       f.Show()
                       f.T_server.EditValue = "127.0.0.1," & CType(tichy.LocalEndpoint, Net.IPEndPoint).Port
                       f.T_databaza.EditValue = "ObdeBex"
                       f.T_login.EditValue = "admin"
                       f.T_heslo.EditValue = "admin"
                       Dim chyby As New List(Of String)
                       Dim cas = Diagnostics.Stopwatch.StartNew()
                       Ui.Answering(Sub() f.B_ok.PerformClick(), {}, errors:=chyby)
                       Assert.True(cas.Elapsed < TimeSpan.FromSeconds(40), "The login waited " & cas.Elapsed.ToString())
                       Assert.Single(chyby)
                       f.Dispose()
                   End Sub)
        End Using
        tichy.Stop()
    End Sub

    ' Rule: F_Main.NastavFormPristup enables each ribbon part from the logged-in user's rights.
    <Fact>
    Public Sub Login_RightsOfTheUser_EnableTheirRibbonParts()
        Dim login = NewUser(vyroba:=0, trzby:=1, obj:=0, uctDennik:=2)
        AsUser(login, Sub(m)
                          Assert.False(m.rpgVykonyVyroby.Enabled)
                          Assert.True(m.rpgTrzby.Enabled)
                          Assert.False(m.rpgObj.Enabled)
                          Assert.True(m.btnUctDenZdroj.Enabled AndAlso m.btnPlanPridHodn.Enabled AndAlso m.btnPridanaHodnota.Enabled)
                          Assert.False(m.btnUzivatelia.Enabled OrElse m.btnNastavenia.Enabled)
                      End Sub)
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Assert.True(m.rpgVykonyVyroby.Enabled AndAlso m.rpgObj.Enabled AndAlso m.btnUzivatelia.Enabled AndAlso m.btnNastavenia.Enabled)
               End Sub)
    End Sub

    ' "Nastavenie" tab of F_login saves server and database; the next login form starts with them.
    <Fact>
    Public Sub LoginSettings_Save_NextLoginFormShowsThem()
        Dim databaza = "J02_" & Ui.Mark()
        Ui.Run(Sub()
                   Dim f As New F_login()
                   Dim dalsi As New F_login()
                   f.Show()
                   Try
                       f.S1.SelectedTabPage = f.S_1_nastavenie
                       f.T_server.EditValue = Ui.Server
                       f.T_databaza.EditValue = databaza
                       f.B_uloz.PerformClick()
                       dalsi.Show()
                       Assert.Equal(databaza, dalsi.T_databaza.EditValue)
                       Assert.Equal(Ui.Server, dalsi.T_server.EditValue)
                   Finally
                       Global.ObdeBex.My.MySettings.Default.databaza = "ObdeBex"
                       Global.ObdeBex.My.MySettings.Default.Save()
                       f.Dispose()
                       dalsi.Dispose()
                   End Try
               End Sub)
    End Sub

    ' Status bar "Zmena hesla" changes the logged-in user's password.
    <Fact>
    Public Sub ChangePassword_FromStatusBar_StoresNewPassword()
        Dim login = NewUser(admin:=True)
        AsUser(login, Sub(m)
                          UiRibbon.Click(m.btnZmenaHesla)
                          Dim f = Ui.OpenForm(Of F_ZmenaHesla)()
                          Assert.Equal(UserCode(login), CInt(f.KODUziv))
                          f.eNoveHeslo1.EditValue = "nove"
                          f.eNoveHeslo2.EditValue = "nove"
                          Assert.Single(Ui.Answering(Sub() f.BTOk.PerformClick(), "OK"))
                      End Sub)
        Assert.Equal("nove", Ui.Sql("select Heslo from T_Uzivatelia where Login = @p0", login))
    End Sub

    ' Rule: a user who is not an administrator must give the right old password, and the new one twice alike; else the password stays.
    <Fact>
    Public Sub ChangePassword_WrongOldOrUnequalNew_KeepsPassword()
        Dim login = NewUser()
        AsUser(login, Sub(m)
                          UiRibbon.Click(m.btnZmenaHesla)
                          Dim f = Ui.OpenForm(Of F_ZmenaHesla)()
                          f.ePovHeslo.EditValue = "zle"
                          f.eNoveHeslo1.EditValue = "nove"
                          f.eNoveHeslo2.EditValue = "nove"
                          Assert.Single(Ui.Answering(Sub() f.BTOk.PerformClick(), "OK"))
                          Assert.Equal("pw", Ui.Sql("select Heslo from T_Uzivatelia where Login = @p0", login))
                          f.ePovHeslo.EditValue = "pw"
                          f.eNoveHeslo2.EditValue = "ine"
                          Assert.Single(Ui.Answering(Sub() f.BTOk.PerformClick(), "OK"))
                          Assert.Equal("pw", Ui.Sql("select Heslo from T_Uzivatelia where Login = @p0", login))
                          f.eNoveHeslo2.EditValue = "nove"
                          Ui.Answering(Sub() f.BTOk.PerformClick(), "OK")
                      End Sub)
        Assert.Equal("nove", Ui.Sql("select Heslo from T_Uzivatelia where Login = @p0", login))
    End Sub

    ' Status bar "Záložky hore", "Kopírovať iba bunku" and the skin are kept in the settings, which the
    ' program saves as it ends (My.Application's Shutdown): the next start has them, its login form the last
    ' login, and a setting still at its default (the server) keeps it.
    <Fact>
    Public Sub Personalise_StatusBarChoices_AreKeptAndApplied()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   Dim s = Global.ObdeBex.My.MySettings.Default
                   ' Saved as an earlier run left them: all three off.
                   m.eZalozkyHore.EditValue = False
                   m.eCopyCell.EditValue = False
                   m.eTema.EditValue = "DevExpress Style"
                   s.Save()
                   Try
                       m.eZalozkyHore.EditValue = True
                       Assert.Equal(DevExpress.XtraTab.TabHeaderLocation.Bottom, m.XtraTabbedMdiManager1.HeaderLocation)
                       Assert.True(s.ZalozkyHore)
                       m.eCopyCell.EditValue = True
                       Assert.True(s.copycell)
                       m.eTema.EditValue = "Darkroom"
                       Assert.Equal("Darkroom", s.user_tema)
                       ' As on a first start, before anything was saved: the server is at its default.
                       s.PropertyValues.Remove("server")
                       s.PropertyValues.Add(New Configuration.SettingsPropertyValue(s.Properties("server")))
                       Dim posledny = s.LoginName
                       Koniec()
                       s.Reload()
                       Assert.True(s.ZalozkyHore AndAlso s.copycell)
                       Assert.Equal("Darkroom", s.user_tema)
                       Using prihlasenie As New F_login()
                           prihlasenie.Show()
                           Assert.Equal(posledny, prihlasenie.T_login.EditValue)
                           Assert.Equal(s.Properties("server").DefaultValue, prihlasenie.T_server.EditValue)
                       End Using
                   Finally
                       m.eZalozkyHore.EditValue = False
                       m.eCopyCell.EditValue = False
                       m.eTema.EditValue = "DevExpress Style"
                       s.server = Ui.Server
                       s.Save()
                   End Try
                   Assert.Equal(DevExpress.XtraTab.TabHeaderLocation.Top, m.XtraTabbedMdiManager1.HeaderLocation)
               End Sub)
    End Sub

    ' Nastavenia > "O programe" opens the About window on its own, not as a tab.
    <Fact>
    Public Sub About_Opens_AsSeparateWindow()
        Ui.Run(Sub()
                   Dim m = Ui.Main()
                   UiRibbon.Click(m.btnOPrograme)
                   Dim f = Ui.OpenForm(Of F_OPrograme)()
                   Assert.NotNull(f)
                   Assert.Equal("O programe", f.Text)
                   Assert.Null(f.MdiParent)
                   f.Close()
               End Sub)
    End Sub

    ' F_Main's reminder timer opens F_Pripomienka with the user's due contacts.
    <Fact>
    Public Sub Reminders_Due_OpenReminderWindow()
        Dim login = NewUser()
        Dim kod = UserCode(login)
        Ui.Sql("insert into T_Firmy_Kontakty (Popis, KontaktKto, Pripominat, Ukoncene, DatCasPripom) values (@p0, @p1, 1, 0, dateadd(minute, -5, getdate()))", "B1 " & login, kod)
        Ui.Sql("insert into T_Firmy_Kontakty (Popis, KontaktKto, Pripominat, Ukoncene, DatCasPripom) values (@p0, @p1, 1, 0, dateadd(hour, 1, getdate()))", "B1 later " & login, kod)
        AsUser(login, Sub(m)
                          Dim okno = TickReminders(m)
                          Assert.NotNull(okno)
                          Dim grid = ReminderGrid(okno)
                          Assert.Equal(1, grid.RowCount)
                          Assert.Equal("B1 " & login, grid.GetRowCellValue(0, "Popis"))
                          okno.Close()
                      End Sub)
    End Sub

    ' Rule: closing the reminder window snoozes reminders; a window that closes itself when its list empties does not.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Reminders_ClosedByUser_AreSnoozed(zatvoritPouzivatelom As Boolean)
        Dim login = NewUser()
        Dim kod = UserCode(login)
        Dim pripomen = Sub() Ui.Sql("insert into T_Firmy_Kontakty (Popis, KontaktKto, Pripominat, Ukoncene, DatCasPripom) values (@p0, @p1, 1, 0, dateadd(minute, -5, getdate()))", "B1 " & login, kod)
        pripomen()
        AsUser(login, Sub(m)
                          Dim okno = TickReminders(m)
                          If zatvoritPouzivatelom Then
                              okno.Close()
                          Else
                              Ui.AllControls(okno).OfType(Of Button).Single(Function(b) b.Text = "Hotovo").PerformClick()
                              Assert.True(okno.IsDisposed)
                              pripomen()
                          End If
                          Dim dalsie = TickReminders(m)
                          Assert.Equal(zatvoritPouzivatelom, dalsie Is Nothing)
                          dalsie?.Close()
                      End Sub)
        Ui.Sql("update T_Firmy_Kontakty set Pripominat = 0 where KontaktKto = @p0", kod)
    End Sub

    ' At the time set in T_Cis_Ini, F_Main's Timer1 imports the invoices of AutoImportRok1.
    <Fact>
    Public Sub AutoImport_AtScheduledTime_ImportsYear1()
        Dim cislo = "B2" & Ui.Mark()
        PohodaYear(2009)
        Ui.Sql("insert into Pohoda1.dbo.FA (Cislo, DatZdPln, DatUcP, KcCelkem) values (@p0, '2009-03-01', '2009-03-01', 100)", cislo)
        Dim login = NewUser(autoImport:=True)
        Schedule(23, 59, "2009", Sub()
                                     AsUser(login, Sub(m)
                                                       Tick(m)
                                                       ' The clock reaching the scheduled time (otherwise a wait of up to a minute).
                                                       GetType(F_Main).GetField("Target", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(m, Now)
                                                       Tick(m)
                                                       Assert.StartsWith("Auto import:", m.BarStaticItem1.Caption)
                                                   End Sub)
                                 End Sub)
        Assert.Equal(1, Ui.Sql("select count(*) from T_Fa where Cislo = @p0 and Spol = 1", cislo))
        Assert.Equal(False, Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0"))
    End Sub

    ' Rule: a start after the scheduled time moves the run to the next day instead of importing at once.
    <Fact>
    Public Sub AutoImport_StartAfterScheduledTime_WaitsForNextDay()
        Dim cislo = "B2" & Ui.Mark()
        PohodaYear(2009)
        Ui.Sql("insert into Pohoda1.dbo.FA (Cislo, DatZdPln, DatUcP, KcCelkem) values (@p0, '2009-04-01', '2009-04-01', 100)", cislo)
        Dim login = NewUser(autoImport:=True)
        Schedule(0, 0, "2009", Sub()
                                   AsUser(login, Sub(m)
                                                     Tick(m)
                                                     Tick(m)
                                                     Assert.Equal("Auto import:" & Today.AddDays(1).ToString, m.BarStaticItem1.Caption)
                                                 End Sub)
                               End Sub)
        Assert.Equal(0, Ui.Sql("select count(*) from T_Fa where Cislo = @p0", cislo))
    End Sub

    ' Rule: the import lock in T_Cis_Ini. Declining leaves the other run's lock and data alone; continuing takes the lock over and releases it at the end.
    <Theory>
    <InlineData("No")>
    <InlineData("Yes")>
    Public Sub ImportLock_HeldByAnother_AsksBeforeImporting(odpoved As String)
        Dim cislo = "L" & Ui.Mark()
        PohodaYear(2009)
        Ui.Sql("insert into Pohoda1.dbo.FA (Cislo, DatZdPln, DatUcP, KcCelkem) values (@p0, '2009-05-01', '2009-05-01', 100)", cislo)
        Dim ine = UserCode(NewUser())
        Ui.Sql("update T_Cis_Ini set BeziImport = 1, KtoImport = @p0, KedyImport = getdate(), PCImport = 'PC' where KodCisIni = 0", ine)
        Try
            Ui.Run(Sub()
                       Dim m = Ui.Main()
                       Dim vysledok As Integer
                       Dim shown = Ui.Answering(Sub() vysledok = New cImportFa(m.eProgress, m.RepositoryItemProgressBar1).StartImportFa(2009), odpoved)
                       Assert.Contains("Už beží nejaký import", String.Join(vbLf, shown))
                       Assert.Equal(If(odpoved = "Yes", 1, 0), vysledok)
                   End Sub)
            Assert.Equal(odpoved = "No", Ui.Sql("select BeziImport from T_Cis_Ini where KodCisIni = 0"))
            Assert.Equal(If(odpoved = "No", CObj(ine), DBNull.Value), Ui.Sql("select KtoImport from T_Cis_Ini where KodCisIni = 0"))
            Assert.Equal(If(odpoved = "Yes", 1, 0), Ui.Sql("select count(*) from T_Fa where Cislo = @p0", cislo))
        Finally
            Ui.Sql("update T_Cis_Ini set BeziImport = 0, KtoImport = null, KedyImport = null, PCImport = null where KodCisIni = 0")
        End Try
    End Sub

#Region "Helpers"
    ''' <summary>What ends the program after its last window closes: My.Application raises Shutdown (F_Main itself stays open).</summary>
    Private Shared Sub Koniec()
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Global.ObdeBex.My.MyProject.Application, Nothing)
    End Sub

    ''' <summary>A new account (password "pw") with the given rights; returns its login.</summary>
    Friend Shared Function NewUser(Optional pristProgram As Boolean = True, Optional admin As Boolean = False, Optional vyroba As Integer = 2,
                                   Optional trzby As Integer = 2, Optional obj As Integer = 2, Optional uctDennik As Integer = 2,
                                   Optional autoImport As Boolean = False) As String
        Dim login = "t" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Ui.Sql("insert into T_Uzivatelia (Aktiv, Login, Meno, PristProgram, Admin, Heslo, PristVyroba, PristTrzby, PristObj, PristUctDennik, AutoImport) " &
               "values (1, @p0, @p0, @p1, @p2, 'pw', @p3, @p4, @p5, @p6, @p7)", login, pristProgram, admin, vyroba, trzby, obj, uctDennik, autoImport)
        Return login
    End Function

    Friend Shared Function UserCode(login As String) As Integer
        Return CInt(Ui.Sql("select KodUziv from T_Uzivatelia where Login = @p0", login))
    End Function

    ''' <summary>
    ''' Logs in through F_login as the account and runs the test on its main window. Closing that window
    ''' would end the program (F_Main.FormClosed), so it is disposed; the administrator's F_Main then
    ''' becomes the logged-in user again.
    ''' </summary>
    Friend Shared Sub AsUser(login As String, test As Action(Of F_Main))
        Ui.Run(Sub()
                   Dim before = Application.OpenForms.OfType(Of F_Main).ToList()
                   Dim f As New F_login()
                   f.Show()
                   f.T_server.EditValue = Ui.Server
                   f.T_databaza.EditValue = "ObdeBex"
                   f.T_login.EditValue = login
                   f.T_heslo.EditValue = "pw"
                   f.B_ok.PerformClick()
                   Ui.Pump()
                   Dim m = Application.OpenForms.OfType(Of F_Main).Except(before).Single()
                   Try
                       test(m)
                   Finally
                       ReminderTimer(m).Enabled = False
                       m.Dispose()
                       f.Dispose()
                       Dim spat As New F_Main(UserCode("admin"))
                       spat.Dispose()
                   End Try
               End Sub)
    End Sub

    Private Shared Sub Tick(m As F_Main)
        m.Timer1.Interval = 20
        Ui.Pump(150)
        m.Timer1.Interval = 600000
    End Sub

    ''' <summary>Lets F_Main's reminder timer tick; returns the reminder window it opened, if any.</summary>
    Private Shared Function TickReminders(m As F_Main) As F_Pripomienka
        Dim before = Application.OpenForms.OfType(Of F_Pripomienka).ToList()
        Dim timer = ReminderTimer(m)
        timer.Interval = 20
        Ui.Pump(200)
        timer.Interval = 60000
        Return Application.OpenForms.OfType(Of F_Pripomienka).Except(before).SingleOrDefault()
    End Function

    Private Shared Function ReminderTimer(m As F_Main) As Timer
        Return CType(GetType(F_Main).GetField("_TimerPripomienky", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m), Timer)
    End Function

    Private Shared Function ReminderGrid(okno As F_Pripomienka) As DevExpress.XtraGrid.Views.Grid.GridView
        Return CType(Ui.AllControls(okno).OfType(Of DevExpress.XtraGrid.GridControl).Single().MainView, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    ''' <summary>Points both companies of the year at the accounting stand-in's databases.</summary>
    Private Shared Sub PohodaYear(rok As Integer)
        For spol = 1 To 2
            If CInt(Ui.Sql("select count(*) from T_Cis_PripRet where Rok = @p0 and Spol = @p1", rok, spol)) = 0 Then
                Ui.Sql("insert into T_Cis_PripRet (Spol, Rok, PripRetazec, Aktual, Import) values (@p0, @p1, @p2, 0, 1)", spol, rok,
                       "Data Source=" & Ui.Server & ";Initial Catalog=Pohoda" & spol & ";User ID=sa;Password=x")
            End If
        Next
    End Sub

    ''' <summary>Switches the automatic import on in T_Cis_Ini for the login inside, then back off.</summary>
    Private Shared Sub Schedule(hodina As Integer, minuta As Integer, rok1 As String, action As Action)
        Ui.Sql("update T_Cis_Ini set RunAutoImport = 1, AutoImportHodina = @p0, AutoImportMinuta = @p1, AutoImportRok1 = @p2, AutoImportRok2 = null where KodCisIni = 0", hodina, minuta, rok1)
        Try
            action()
        Finally
            Ui.Sql("update T_Cis_Ini set RunAutoImport = 0, AutoImportHodina = 22, AutoImportMinuta = 0, AutoImportRok1 = @p0, AutoImportRok2 = @p1 where KodCisIni = 0",
                   CStr(Today.Year), CStr(Today.Year - 1))
        End Try
    End Sub
#End Region
End Class
