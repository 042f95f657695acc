' Main MDI window of the program. It loads the logged-in user by code, enables ribbon groups by
' that user's rights, restores saved look settings, and opens child windows as tabs, reusing an
' open one unless Ctrl is held. Two timers run in the background. TimerPripomienky checks every
' minute for due contact reminders and shows F_Pripomienka. Timer1 runs the daily automatic import
' of invoices, accounting journal and production at the hour and minute read from row KodCisIni=0
' of T_Cis_Ini. The constructor must run before form_Load, which reads the shared LoginUser it
' sets, while the reminder window, pause time and re-entry flag are shared between the tick
' handler and the window's FormClosed handler.
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports System.Drawing
Imports System.Windows
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.ComponentModel

Public Class F_Main
    ''' <summary>
    ''' Shared with the rest of the program through the LoginUser property; the constructor replaces
    ''' it with the user loaded from the login code, so code reading it earlier sees a LoginUser
    ''' made without a code.
    ''' </summary>
    Private Shared _LoginUser As LoginUser = New LoginUser()
    ''' <summary>
    ''' Lookup-table holder shared through both the ParamProg and CiselnikDS properties; its tables
    ''' are filled by LoadCis in form_Load.
    ''' </summary>
    Private Shared _ParamProg As ParamProg = New ParamProg()

    ''' <summary>
    ''' Hour and minute of the daily auto-import, read as untyped values from T_Cis_Ini in form_Load
    ''' and set to 0 when empty.
    ''' </summary>
    Private AutoImportHodina
    Private AutoImportMinuta
    ''' <summary>
    ''' Set in form_Load to True only when the RunAutoImport column holds True; Timer1_Tick does
    ''' nothing while it is False.
    ''' </summary>
    Private RunAutoImport
    ''' <summary>
    ''' True until the first qualifying Timer1 tick, which only aligns Target and never runs the
    ''' import.
    ''' </summary>
    Private PrveSpustenie As Boolean = True

#Region "Member"
    ''' <summary>
    ''' Fires every 60 seconds once form_Load enables it, and is disabled again when the window
    ''' closes.
    ''' </summary>
    Private WithEvents TimerPripomienky As New System.Windows.Forms.Timer
    ''' <summary>
    ''' The open reminder window, or Nothing; while it is open, each tick refreshes it instead of
    ''' counting reminders again.
    ''' </summary>
    Private OknoPripomienok As F_Pripomienka
    ''' <summary>
    ''' Reminders are not checked before this time; Date.MinValue means no pause, and a close by the
    ''' user sets it ten minutes ahead.
    ''' </summary>
    Private PripomienkySkryteDo As Date = Date.MinValue
    ''' <summary>
    ''' Guards KontrolaPripomienok against re-entry while its query or window creation is still
    ''' running.
    ''' </summary>
    Private KontrolaPripomienokBezi As Boolean = False
    ''' <summary>
    ''' Next moment the auto-import should run; form_Load sets it to today at the configured time,
    ''' and it then moves ahead by 24 hours each time it is reached.
    ''' </summary>
    Private Target As Date
    Private _KodLoginUser As Integer

#End Region

    ''' <summary>
    ''' Returns the same shared ParamProg object as the ParamProg property, so both names reach one
    ''' set of lookup tables.
    ''' </summary>
    Public Shared Property CiselnikDS() As ParamProg
        Get
            Return _ParamProg
        End Get
        Set(ByVal value As ParamProg)
        End Set
    End Property

    ''' <summary>
    ''' Read by other windows to get the user that the constructor loaded.
    ''' </summary>
    Public Shared Property LoginUser() As LoginUser
        Get
            Return _LoginUser
        End Get
        Set(ByVal value As LoginUser)
        End Set
    End Property

    Public Shared Property ParamProg() As ParamProg
        Get
            Return _ParamProg
        End Get
        Set(ByVal value As ParamProg)
        End Set
    End Property


#Region "Kontrola Pripomienok"
    Private Sub TimerPripomienky_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerPripomienky.Tick
        KontrolaPripomienok()
    End Sub

    ''' <summary>
    ''' Decides each minute whether to show reminders: it skips while a check runs, refreshes an
    ''' open window, waits out a pause, and otherwise counts due reminders for the current user and
    ''' opens F_Pripomienka when there is at least one.
    ''' </summary>
    Private Sub KontrolaPripomienok()
        If KontrolaPripomienokBezi Then
            Exit Sub
        End If

        ' Only one reminder window exists at a time; an open one reloads its list and no new count
        ' is made.
        If (OknoPripomienok IsNot Nothing AndAlso Not OknoPripomienok.IsDisposed) Then
            OknoPripomienok.ObnovitPripomienky()
            Exit Sub
        End If

        ' Example: if the user closed the window at 14:05, every tick exits here until 14:15.
        If DateTime.Now < PripomienkySkryteDo Then
            Exit Sub
        End If

        KontrolaPripomienokBezi = True
        Try
            Dim pocet As Integer
            Using conn As New SqlConnection(My.Settings.ConnString)
                ' Counts contacts flagged for reminding, not finished (False or NULL), whose
                ' reminder time has passed, and that belong to the user: the assigned person
                ' KontaktKto, or the creator KodVyt when no one is assigned.
                Using sqlComm As New SqlCommand("select count(*) from V_Firmy_Kontakty where Pripominat = 'True' and (Ukoncene = 'False' or Ukoncene is null) and DatCasPripom <= getdate() and isnull(KontaktKto, KodVyt) = @KodUzivatel", conn)
                    ' The user code is passed as a typed parameter rather than being joined into
                    ' the SQL text.
                    sqlComm.Parameters.Add("@KodUzivatel", SqlDbType.Int).Value = LoginUser.KodUser
                    conn.Open()
                    ' ExecuteScalar returns an Object, which is converted here to Integer.
                    pocet = sqlComm.ExecuteScalar
                End Using
            End Using
            If (pocet > 0) Then
                ' The window gets this form as its argument, and its FormClosed event is hooked so
                ' the field and the pause are updated when it closes.
                OknoPripomienok = New F_Pripomienka(Me)
                AddHandler OknoPripomienok.FormClosed, AddressOf Pripomienka_FormClosed
                OknoPripomienok.Show()
            End If
        Catch ex As Exception
            ' The error is shown with the method name and the full exception text, and no window
            ' is opened on this tick.
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            ' Cleared in Finally so that a failed query or window error does not block all later
            ' checks.
            KontrolaPripomienokBezi = False
        End Try
    End Sub

    ''' <summary>
    ''' Unhooks itself from the window that closed and clears OknoPripomienok so the next tick can
    ''' count again. Only a close marked by ZatvorenePouzivatelom pauses checks for ten minutes;
    ''' after any other close, the next minute's tick reopens the window if reminders are still due.
    ''' </summary>
    Private Sub Pripomienka_FormClosed(sender As Object, e As FormClosedEventArgs)
        Dim k As F_Pripomienka = TryCast(sender, F_Pripomienka)
        If k Is Nothing Then
            Exit Sub
        End If
        RemoveHandler k.FormClosed, AddressOf Pripomienka_FormClosed
        If k.ZatvorenePouzivatelom Then
            PripomienkySkryteDo = DateTime.Now.AddMinutes(10)
        End If
        OknoPripomienok = Nothing
    End Sub

#End Region


    ''' <summary>
    ''' Runs the automatic import once a day when RunAutoImport is on and the user has
    ''' SpustaAutoImport. Rozdiel is the time left until Target in hours: DateDiff gives seconds,
    ''' which are divided by 60 twice.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If RunAutoImport = True And LoginUser.SpustaAutoImport Then
            ' Example: with Target at 03:15 and now 02:45, the difference is 1800 s, so Rozdiel is
            ' 0.5; at 03:16 it is -60 s, about -0.017, so the import runs.
            Dim Rozdiel As Double = DateDiff(DateInterval.Second, Now, Target) / 60 / 60
            ' The first tick only aligns Target. If the form was opened after today's time (opened
            ' at 08:00 with Target 03:15 gives Rozdiel -4.75), Target moves to 03:15 tomorrow so
            ' no import runs right after start; if the time is still ahead, Target is kept.
            If PrveSpustenie = True And Rozdiel <= 0 Then
                Target = Target.AddHours(24)
                PrveSpustenie = False
                Exit Sub
            ElseIf PrveSpustenie = True And Rozdiel > 0 Then
                PrveSpustenie = False
                Exit Sub
            End If

            ' Shows the pending Target; on the tick that runs the import it still shows the time
            ' being run, because Target is moved only below.
            Me.BarStaticItem1.Caption = "Auto import:" & Target.ToString
            Dim AutoImportRok1
            Dim AutoImportrok2
            ' Both years are read anew on every tick, so changes in T_Cis_Ini apply without
            ' restarting.
            AutoImportRok1 = hodn_z_tab_null("T_Cis_Ini", "AutoImportRok1", "KodCisIni=0")
            AutoImportrok2 = hodn_z_tab_null("T_Cis_Ini", "AutoImportRok2", "KodCisIni=0")

            If Rozdiel <= 0 Then
                ' Target moves a day ahead before the imports start, so a later tick does not
                ' start them again for the same day.
                Target = Target.AddHours(24)
                ' Year 1 runs the invoice, accounting journal and production imports in that
                ' order, each through a new importer sharing the status bar progress controls;
                ' when the year is empty, an error box is shown and nothing runs for it.
                If prazdna(AutoImportRok1) = False Then
                    Dim pImportFa As cImportFa = New cImportFa(eProgress, RepositoryItemProgressBar1)
                    pImportFa.StartImportFa(AutoImportRok1)
                    pImportFa = Nothing

                    Dim pImportUD2 As cUctDennikImport = New cUctDennikImport(eProgress, RepositoryItemProgressBar1)
                    pImportUD2.StartImportUD(AutoImportRok1)
                    pImportUD2 = Nothing

                    Dim pImportVyroba As cImportVyroba = New cImportVyroba(eProgress, RepositoryItemProgressBar1)
                    pImportVyroba.StartImportVyroba()
                    pImportVyroba = Nothing
                Else
                    DevExpress.XtraEditors.XtraMessageBox.Show("Nenastavený Rok1 pre automatický import.", "Chyba.", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                End If

                ' Year 2 is optional: when set, only invoices and the journal are imported for it,
                ' with no production import; when empty, it is skipped without a message.
                If prazdna(AutoImportrok2) = False Then
                    Dim pImportFa2 As cImportFa = New cImportFa(eProgress, RepositoryItemProgressBar1)
                    pImportFa2.StartImportFa(AutoImportrok2)
                    pImportFa2 = Nothing

                    Dim pImportUD3 As cUctDennikImport = New cUctDennikImport(eProgress, RepositoryItemProgressBar1)
                    pImportUD3.StartImportUD(AutoImportrok2)
                    pImportUD3 = Nothing
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Enables or disables ribbon groups and buttons from the user's rights: a right of 0 disables
    ''' its area and any other value enables it, while users and settings need Admin. It is called
    ''' from form_Load before any window can be opened.
    ''' </summary>
    Private Sub NastavFormPristup()
        'Výroba
        If _LoginUser.PristVyroba = 0 Then
            rpgVykonyVyroby.Enabled = False
        Else
            rpgVykonyVyroby.Enabled = True
        End If
        If _LoginUser.Admin = False Then
            btnUzivatelia.Enabled = False
            btnNastavenia.Enabled = False
        Else
            btnUzivatelia.Enabled = True
            btnNastavenia.Enabled = True
        End If

        'Trzby
        If _LoginUser.PristTrzby = 0 Then
            rpgTrzby.Enabled = False
        Else
            rpgTrzby.Enabled = True
        End If

        'Objednavky
        If _LoginUser.PristObj = 0 Then
            rpgObj.Enabled = False
        Else
            rpgObj.Enabled = True
        End If

        'Ucetny denník
        If _LoginUser.PristUctDennik = 0 Then
            btnUctDenZdroj.Enabled = False
            btnPlanPridHodn.Enabled = False
            btnPridanaHodnota.Enabled = False
        Else
            btnUctDenZdroj.Enabled = True
            btnPlanPridHodn.Enabled = True
            btnPridanaHodnota.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the choice in user settings; form_Load reads it back into the editor.
    ''' </summary>
    Private Sub eCopyCell_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eCopyCell.EditValueChanged
        My.Settings.copycell = eCopyCell.EditValue

    End Sub

    ''' <summary>
    ''' Stores the skin name and applies it to all DevExpress controls through the default look and
    ''' feel; an invalid name is reported rather than thrown.
    ''' </summary>
    Private Sub eTema_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eTema.EditValueChanged
        Try
            My.Settings.user_tema = eTema.EditValue
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(My.Settings.user_tema.ToString)

        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Stops the reminder timer so no check fires during shutdown, then ends the whole program,
    ''' since this is the main window.
    ''' </summary>
    Private Sub F_hlavny_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed


        TimerPripomienky.Enabled = False
        Application.Exit()
    End Sub

    Private Sub bntOdpisOper_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bntOdpisOper.ItemClick
        OtvorForm("F_OdvedeneOperacie", "Odpísané operácie ZDROJ", 1)
    End Sub

    Private Sub btnUzivatelia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUzivatelia.ItemClick
        OtvorForm("F_Uzivatelia", "Užívatelia", 1)
    End Sub

    ''' <summary>
    ''' Takes the code of the user who logged in, loads that user into the shared _LoginUser, and
    ''' hooks form_Load, which relies on it for rights and for the reminder query.
    ''' </summary>
    Public Sub New(ByVal KodLoginUser As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _KodLoginUser = KodLoginUser
        Dim pLoginUser As LoginUser = New LoginUser(_KodLoginUser)

        _LoginUser = pLoginUser
        AddHandler Me.Load, AddressOf form_Load
    End Sub

    ''' <summary>
    ''' Sets up the window for the logged-in user: rights, saved settings, lookup tables, the
    ''' reminder check every minute and the daily auto-import time from row KodCisIni=0 of T_Cis_Ini.
    ''' </summary>
    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            NastavFormPristup()
            eUser.Caption = _LoginUser.Meno

            ' The theme editor offers these three skin names; the saved skin is set as its value
            ' just below.
            eRTema.Items.AddRange(New Object() {"DevExpress Style", "DevExpress Dark Style", "Darkroom"})
            ' Setting these values raises the editors' EditValueChanged handlers when a value
            ' changes; those handlers apply the skin and tab placement and write the settings
            ' back.
            eTema.EditValue = My.Settings.user_tema
            eCopyCell.EditValue = My.Settings.copycell
            eZalozkyHore.EditValue = My.Settings.ZalozkyHore

            _ParamProg.LoadCis()

            ' 60000 ms means the first reminder check comes one minute after load, not at once.
            TimerPripomienky.Interval = 60000
            TimerPripomienky.Enabled = True

            Dim Run = hodn_z_tab_null("T_Cis_Ini", "RunAutoImport", "KodCisIni=0")
            ' An empty column counts as off, and AndAlso keeps an empty value from being compared
            ' with True.
            RunAutoImport = Not prazdna(Run) AndAlso Run = True
            AutoImportHodina = hodn_z_tab_null("T_Cis_Ini", "AutoImportHodina", "KodCisIni=0")
            AutoImportMinuta = hodn_z_tab_null("T_Cis_Ini", "AutoImportMinuta", "KodCisIni=0")
            If prazdna(AutoImportHodina) Then AutoImportHodina = 0
            If prazdna(AutoImportMinuta) Then AutoImportMinuta = 0
            ' Example: hour 3 and minute 15 give today at 03:15; both empty give today's midnight,
            ' which has already passed, so the first Timer1 tick moves it to tomorrow.
            Target = Today.AddHours(AutoImportHodina).AddMinutes(AutoImportMinuta)
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub btnNastavenia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNastavenia.ItemClick
        OtvorForm("F_Ciselniky", "Nastavenia programu", 1)
    End Sub

    ''' <summary>
    ''' Opens or activates the sales-by-period view. A child counts as existing only if both its
    ''' Name and Text match, because F_TrzbySkutocnost also serves other views with other captions;
    ''' with Ctrl held, a new copy opens even if one exists.
    ''' </summary>
    Private Sub btnVysleFaVsetky_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVysleFaVsetky.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_TrzbySkutocnost" And aFor.Text = "Tržby po obdobiach" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    ' The tab index is kept so the existing window's tab can be selected below; it
                    ' is set only when a match is found, and only used then.
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_TrzbySkutocnost = New F_TrzbySkutocnost
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Tržby po obdobiach"
                ' TypZobr 1 picks the by-period view of the shared form; the by-customer and
                ' by-kind buttons pass 2 and 3.
                aForm.TypZobr = 1
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the import dialog modally with the status bar progress controls, so the main window
    ''' waits until the dialog closes.
    ''' </summary>
    Private Sub btnImpFa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImport.ItemClick
        Dim iImport As F_Import = New F_Import(eProgress, RepositoryItemProgressBar1)
        iImport.StartPosition = FormStartPosition.CenterParent
        iImport.ShowDialog()
        iImport = Nothing

    End Sub

    Private Sub btnOperacie_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOperacie.ItemClick
        OtvorForm("F_OperacieKalk", "Operácie Kalk", 1)
    End Sub

    Private Sub btmObjednavkyZdroj_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObjednavkyZdroj.ItemClick
        OtvorForm("F_ObjZdroj", "Objednávky zdroj", 1)
    End Sub

    ''' <summary>
    ''' Same open-or-activate pattern as the sales buttons, matching F_ObjSkutocnost by caption,
    ''' with TypZobr 1 for the by-period view.
    ''' </summary>
    Private Sub btmObjPoObd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObjPoObd.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_ObjSkutocnost" And aFor.Text = "Objednávky po obdobiach" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_ObjSkutocnost = New F_ObjSkutocnost
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Objednávky po obdobiach"
                aForm.TypZobr = 1
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sales by customer: TypZobr 2 of F_TrzbySkutocnost, told apart from the other sales views by
    ''' its caption.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_TrzbySkutocnost" And aFor.Text = "Tržby po odberateľoch" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_TrzbySkutocnost = New F_TrzbySkutocnost
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Tržby po odberateľoch"
                aForm.TypZobr = 2
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Sales by kind: TypZobr 3 of F_TrzbySkutocnost, matched by caption.
    ''' </summary>
    Private Sub btnTrzbyPoDruhoch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTrzbyPoDruhoch.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_TrzbySkutocnost" And aFor.Text = "Tržby po druhoch" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_TrzbySkutocnost = New F_TrzbySkutocnost
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Tržby po druhoch"
                aForm.TypZobr = 3
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Orders by customer: TypZobr 2 of F_ObjSkutocnost, matched by caption.
    ''' </summary>
    Private Sub BarButtonItem22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_ObjSkutocnost" And aFor.Text = "Objednávky po odberateľoch" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_ObjSkutocnost = New F_ObjSkutocnost
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Objednávky po odberateľoch"
                aForm.TypZobr = 2
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The About window is shown as a separate non-MDI window without reuse, so each click opens
    ''' another one.
    ''' </summary>
    Private Sub btnOPrograme_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOPrograme.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim aForm As F_OPrograme = New F_OPrograme
            aForm.StartPosition = FormStartPosition.CenterParent
            aForm.Text = "O programe"
            aForm.Show()
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Passes the logged-in user's code so the dialog works on that user's password; the dialog is
    ''' not an MDI child.
    ''' </summary>
    Private Sub btnZmenaHesla_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZmenaHesla.ItemClick
        Try
            Dim aForm As F_ZmenaHesla = New F_ZmenaHesla
            aForm.StartPosition = FormStartPosition.CenterParent
            aForm.KODUziv = _LoginUser.KodUser
            aForm.Text = "Zmena hesla pre užívateľa: " & _LoginUser.Meno
            aForm.Show()
            aForm = Nothing
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        OtvorForm("F_FakturyVsetky", "Tržby zdroj", 1)
    End Sub

    Private Sub btnObjPorRokov_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnObjPorRokov.ItemClick
        OtvorForm("F_ObjPorRokov", "Objednávky porovnanie po rokoch", 1)
    End Sub

    Private Sub btnTrzbyPorPoRokoch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTrzbyPorPoRokoch.ItemClick
        OtvorForm("F_TrzbyPorPoRokoch", "Tržby porovnanie po rokoch", 1)
    End Sub

    Private Sub btnPracoviska_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPracoviska.ItemClick
        OtvorForm("F_Pracoviska", "Pracoviská", 1)
    End Sub

    Private Sub btnPracoviskaPlan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPracoviskaPlan.ItemClick
        OtvorForm("F_PracoviskaPlan", "Pracoviská plán", 1)
    End Sub

    Private Sub btnVykonyVyroby_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVykonyVyroby.ItemClick
        OtvorForm("F_VykonyPoPracMes", "Výkony po pracoviskách mesačné", 1)
    End Sub

    Private Sub btnVykMesacne_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVykMesacne.ItemClick
        OtvorForm("F_VykonyMesacne", "Výkony  mesačné", 1)
    End Sub

    Private Sub btnVykMesKum_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVykMesKum.ItemClick
        OtvorForm("F_VykonyMesacneKum", "Výkony  mesačné kumulatív", 1)
    End Sub

    Private Sub btnUctDenZdroj_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUctDenZdroj.ItemClick
        OtvorForm("F_UctDennik_Zdroj", "Účtovný denník zdroj", 1)
    End Sub

    Private Sub btnVykMesTlac_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVykMesTlac.ItemClick
        OtvorForm("F_VykonyTlac", "Mesačné výkony, tlač.", 1)
    End Sub

    ''' <summary>
    ''' Opened directly rather than through OtvorForm because its constructor takes the progress
    ''' controls; it is matched by Name only, so any open copy is reused.
    ''' </summary>
    Private Sub btnPridanaHodnota_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPridanaHodnota.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_PridHodnPoMesiacoch" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_PridHodnPoMesiacoch = New F_PridHodnPoMesiacoch(eProgress, RepositoryItemProgressBar1)
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Pridaná hodnota po mesiacoch."
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnPlanPridHodn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPlanPridHodn.ItemClick
        OtvorForm("F_PlanPridHodn", "Plán pridanej hodnoty za rok.", 1)
    End Sub

    ''' <summary>
    ''' Opens a child window by type name, or activates the one already open. The first MDI child
    ''' whose Name equals NazForm counts as existing. Holding Ctrl, or finding no match, creates a
    ''' new instance by reflection, so the form needs a constructor without arguments.
    ''' </summary>
    Private Sub OtvorForm(ByVal NazForm As String, ByVal TextOkna As String, Optional ByVal TypZobr As Integer = 1)
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = NazForm And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next


            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                ' The type name is the product name plus the form name, so this relies on the root
                ' namespace matching Application.ProductName. GetType ignores case and throws if
                ' the type is missing, which the Catch reports. Example: F_Pracoviska becomes
                ' ProductName.F_Pracoviska.
                Dim cesta As String = Application.ProductName & "." & NazForm
                Dim T As Type = System.Type.GetType(cesta, True, True)
                Dim frm As Form = Activator.CreateInstance(T)
                frm.StartPosition = FormStartPosition.CenterParent
                frm.MdiParent = Me
                frm.Text = TextOkna
                ' TypZobr is set through late binding only if the form declares such a property;
                ' other forms ignore the argument.
                If T.GetProperty("TypZobr") IsNot Nothing Then CallByName(frm, "TypZobr", CallType.Let, TypZobr)
                frm.Show()
                frm = Nothing

            Else
                ' Brings the existing window's tab to the front instead of opening a second copy.
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Saves the choice and moves the MDI tab headers: True places them at the bottom and False at
    ''' the top.
    ''' </summary>
    Private Sub eZalozkyHore_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eZalozkyHore.EditValueChanged
        My.Settings.ZalozkyHore = eZalozkyHore.EditValue
        If eZalozkyHore.EditValue = True Then
            XtraTabbedMdiManager1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Else
            XtraTabbedMdiManager1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        End If
    End Sub

    ''' <summary>
    ''' Opened directly, like the value-added window, because F_FirmyZoznam takes the progress
    ''' controls in its constructor.
    ''' </summary>
    Private Sub btmZoznamFiriem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZoznamFiriem.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            Dim iExist As Integer = 0
            Dim aFor As Form
            Dim excludedTabIndex As Integer
            For Each aFor In MdiChildren
                If aFor.Name = "F_FirmyZoznam" And iExist = 0 Then
                    iExist = 1
                    Dim excludedTab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = XtraTabbedMdiManager1.Pages(aFor)
                    excludedTabIndex = XtraTabbedMdiManager1.Pages.IndexOf(excludedTab)
                End If
            Next
            If Control.ModifierKeys = Keys.Control Or iExist = 0 Then
                Dim aForm As F_FirmyZoznam = New F_FirmyZoznam(eProgress, RepositoryItemProgressBar1)
                aForm.StartPosition = FormStartPosition.CenterParent
                aForm.MdiParent = Me
                aForm.Text = "Firmy zoznam"
                aForm.Show()
                aForm = Nothing
            Else
                XtraTabbedMdiManager1.SelectedPage = XtraTabbedMdiManager1.Pages(excludedTabIndex)
                Exit Sub
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOsoby_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOsoby.ItemClick
        OtvorForm("F_FirmyOsobyZoznam", "Osoby zoznam", 1)
    End Sub

    Private Sub btnKontakty_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKontakty.ItemClick
        OtvorForm("F_FirmyKontaktyZoznam", "Kontakty a návštevy zoznam", 1)
    End Sub

    Private Sub btmSubory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmSubory.ItemClick
        OtvorForm("F_Subory", "Súbory", 1)
    End Sub

    Private Sub ObjDVyhodnotenie_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles ObjDVyhodnotenie.ItemClick
        OtvorForm("F_ObjD_Vyhodnotenie", "ObjD vyhodnotenie", 1)

    End Sub

    Private Sub btmObjDVyhTabulka_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmObjDVyhTabulka.ItemClick
        OtvorForm("F_ObjD_Vyh_Tabulka", "ObjD vyhodnotenie tabuľka", 1)

    End Sub

    Private Sub btmDatovaZostavaZvaracka_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmDatovaZostavaZvaracka.ItemClick
        OtvorForm("F_DatovaZostava", "Dátová zostava", 1)
    End Sub

    Private Sub btmVykonyPoOperaciach_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVykonyPoOperaciach.ItemClick
        OtvorForm("F_VykonyPoOperPoSprac", "Výkony po operáciách, po spracovaní", 1)

    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        OtvorForm("F_DatovaZostava_Nahratie", "Nahratie údajov do dátovej zostavy", 1)

    End Sub

    ''' <summary>
    ''' The name is passed as written to OtvorForm, which looks up the type ignoring case but
    ''' matches an open window by this exact Name.
    ''' </summary>
    Private Sub btZariadenia_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btZariadenia.ItemClick
        OtvorForm("fZariadenia", "Zariadenia", 1)

    End Sub
End Class
