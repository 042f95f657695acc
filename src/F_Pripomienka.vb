' Shows the logged-in user's due reminders in a topmost grid and lets the user open, complete or
' postpone the focused one. The constructor lays out the grid and buttons in code and loads data
' through ObnovitPripomienky. Every button except the open action passes a single-row update
' statement to AktualizujVybranu, which runs it for the focused row's KodKont and then reloads the
' grid. When a reload finds no rows, the form sets ZatvaramProgramovo and closes itself, so
' callers can tell that the user did not close it.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Partial Public Class F_Pripomienka : Inherits DevExpress.XtraEditors.XtraForm

    Private ReadOnly _HlavneOkno As F_Main

    ''' <summary>
    ''' Set just before each close made by code; it stays False otherwise, so a close by the user
    ''' leaves ZatvorenePouzivatelom True.
    ''' </summary>
    Private ZatvaramProgramovo As Boolean = False

    ''' <summary>
    ''' Reads True until the form closes itself because no reminders were left.
    ''' </summary>
    Public ReadOnly Property ZatvorenePouzivatelom As Boolean
        Get
            Return Not ZatvaramProgramovo
        End Get
    End Property

    Public Sub New(ByVal hlavneOkno As F_Main)

        _HlavneOkno = hlavneOkno

        Me.Text = "Pripomienky"

        Me.StartPosition = FormStartPosition.CenterScreen

        Me.MinimumSize = New Size(760, 360)
        Me.ClientSize = New Size(980, 500)
        ' Keeps reminders above other windows; OtvoritKontakt clears this so the contact form it
        ' opens is not covered.
        Me.TopMost = True

        grPripomienky.Location = New Point(12, 12)
        grPripomienky.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        grPripomienky.Size = New Size(956, 430)
        grPripomienky.MainView = gwPripomienky
        grPripomienky.ViewCollection.AddRange({gwPripomienky})
        gwPripomienky.GridControl = grPripomienky
        gwPripomienky.OptionsBehavior.Editable = False
        gwPripomienky.OptionsSelection.EnableAppearanceFocusedCell = False
        gwPripomienky.OptionsView.ShowGroupPanel = False
        ' A double-click on a row does the same as the open button, since both call
        ' OtvoritKontakt.
        AddHandler gwPripomienky.DoubleClick, AddressOf OtvoritKontakt

        ' The buttons share one row at y 456, and each x is the previous x plus its width plus 6,
        ' e.g. 12 + 115 + 6 = 133.
        NastavTlacidlo(btnOtvorit, "Otvoriť kontakt", 12, AddressOf OtvoritKontakt, 115)
        NastavTlacidlo(btnHotovo, "Hotovo", 133, AddressOf OznacitHotovo, 90)
        NastavTlacidlo(btn10Min, "Odložiť 10 min.", 229, AddressOf Odlozit10Min, 120)
        NastavTlacidlo(btn1Hod, "Odložiť 1 hod.", 355, AddressOf Odlozit1Hod, 120)
        NastavTlacidlo(btnZajtra, "Zajtra o 8:00", 481, AddressOf OdlozitNaZajtra, 130)

        Me.Controls.AddRange({grPripomienky, btnOtvorit, btnHotovo, btn10Min, btn1Hod, btnZajtra})

        ' The form is still hidden here, so an empty result does not close it; the returned count
        ' is ignored at this point.
        ObnovitPripomienky()

    End Sub

    Private Sub NastavTlacidlo(ByVal tlacidlo As SimpleButton, ByVal textTlacidla As String, ByVal x As Integer, ByVal handler As EventHandler, ByVal sirka As Integer)

        tlacidlo.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        tlacidlo.Location = New Point(x, 456)
        tlacidlo.Size = New Size(sirka, 30)
        tlacidlo.Text = textTlacidla
        AddHandler tlacidlo.Click, handler

    End Sub

    ''' <summary>
    ''' Returns the row count, or -1 after the error has been shown; on error the grid keeps its old
    ''' data, because DataSource is assigned only after Fill succeeds.
    ''' </summary>
    Public Function ObnovitPripomienky() As Integer
        Try
            Dim tabPripomienky As New DataTable
            Using spojenie As New SqlClient.SqlConnection(My.Settings.ConnString)
                ' Only reminders due now or earlier are loaded, and a null Ukoncene counts as
                ' unfinished; the owner is KontaktKto, or KodVyt when that is null; rows come
                ' oldest first, with KodKont breaking ties.
                Using prikaz As New SqlClient.SqlCommand("select KodKont, DatCasPripom as Termin, NazovFirmy as Firma, PlneMenoOsoby as Osoba, Popis " & _
                                                         "from V_Firmy_Kontakty " & _
                                                         "where Pripominat = 'True' and (Ukoncene = 'False' or Ukoncene is null) and DatCasPripom <= getdate() " & _
                                                         "and isnull(KontaktKto, KodVyt) = @KodUzivatel " & _
                                                         "order by DatCasPripom, KodKont", spojenie)
                    prikaz.Parameters.Add("@KodUzivatel", SqlDbType.Int).Value = F_Main.LoginUser.KodUser
                    Using adater As New SqlClient.SqlDataAdapter(prikaz)
                        adater.Fill(tabPripomienky)
                    End Using
                End Using
            End Using
            grPripomienky.DataSource = tabPripomienky
            ' Runs after every bind so that captions, formats and widths apply to the columns
            ' built from this table.
            NastavStlpce()

            Me.Text = "Pripomienky (" & tabPripomienky.Rows.Count.ToString & ")"

            ' The Visible check keeps the constructor's first load from closing a form that has
            ' not been shown.
            If tabPripomienky.Rows.Count = 0 AndAlso Me.Visible Then
                ZatvaramProgramovo = True
                Me.Close()
            End If

            Return tabPripomienky.Rows.Count

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Each column is looked up before use, so a column missing from the result is skipped.
    ''' </summary>
    Private Sub NastavStlpce()

        If gwPripomienky.Columns("KodKont") IsNot Nothing Then gwPripomienky.Columns("KodKont").Visible = False

        If gwPripomienky.Columns("Termin") IsNot Nothing Then
            gwPripomienky.Columns("Termin").Caption = "Termín upozornenia"
            gwPripomienky.Columns("Termin").DisplayFormat.FormatString = "dd.MM.yyyy HH:mm"
            gwPripomienky.Columns("Termin").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            gwPripomienky.Columns("Termin").Width = 135
        End If

        If gwPripomienky.Columns("Firma") IsNot Nothing Then gwPripomienky.Columns("Firma").Width = 190
        If gwPripomienky.Columns("Osoba") IsNot Nothing Then gwPripomienky.Columns("Osoba").Width = 150
        If gwPripomienky.Columns("Popis") IsNot Nothing Then gwPripomienky.Columns("Popis").Width = 440

    End Sub

    Private Function VybranyKodKontaktu() As Integer?

        Dim kod = gwPripomienky.GetFocusedRowCellValue("KodKont")
        ' Returns Nothing when no row is focused or prazdna judges the cell empty; otherwise the
        ' cell value goes through CInt.
        Return If(prazdna(kod), CType(Nothing, Integer?), CInt(kod))

    End Function

    Private Sub OtvoritKontakt(ByVal sender As Object, ByVal e As EventArgs)

        Dim kontaktID = VybranyKodKontaktu()
        If Not kontaktID.HasValue Then Exit Sub

        If _HlavneOkno IsNot Nothing Then
            ' A minimized main window is brought back maximized; a window in any other state keeps
            ' its size.
            If _HlavneOkno.WindowState = FormWindowState.Minimized Then _HlavneOkno.WindowState = FormWindowState.Maximized
            _HlavneOkno.Activate()
        End If
        Me.TopMost = False

        ' The contact form is modeless, so this window stays open and is not reloaded when the
        ' contact changes.
        Dim kontakt As New F_FirmaKontakt With {.KodKont = kontaktID.Value, .n = 0}
        kontakt.StartPosition = FormStartPosition.CenterScreen
        kontakt.Show()

    End Sub

    Private Sub OznacitHotovo(ByVal sender As Object, ByVal e As EventArgs)
        AktualizujVybranu("update T_Firmy_Kontakty set Ukoncene = 'True', Pripominat = 'False' where KodKont = @KodKont")
    End Sub

    Private Sub Odlozit10Min(ByVal sender As Object, ByVal e As EventArgs)
        AktualizujVybranu("update T_Firmy_Kontakty set DatCasPripom = dateadd(minute, 10, getdate()) where KodKont = @KodKont")
    End Sub

    Private Sub Odlozit1Hod(ByVal sender As Object, ByVal e As EventArgs)
        AktualizujVybranu("update T_Firmy_Kontakty set DatCasPripom = dateadd(hour, 1, getdate()) where KodKont = @KodKont")
    End Sub

    Private Sub OdlozitNaZajtra(ByVal sender As Object, ByVal e As EventArgs)
        ' datediff counts whole days since day 0; adding one and converting back gives tomorrow at
        ' midnight, and 8 hours gives 8:00, e.g. a call at 15:30 yields tomorrow 08:00.
        AktualizujVybranu("update T_Firmy_Kontakty set DatCasPripom = dateadd(hour, 8, dateadd(day, datediff(day, 0, getdate()) + 1, 0)) where KodKont = @KodKont")
    End Sub

    Private Sub AktualizujVybranu(ByVal sqlText As String)

        Dim kontaktID = VybranyKodKontaktu()
        If Not kontaktID.HasValue Then Exit Sub

        Try
            Using spojenie As New SqlClient.SqlConnection(My.Settings.ConnString)
                Using prikaz As New SqlClient.SqlCommand(sqlText, spojenie)
                    prikaz.Parameters.Add("@KodKont", SqlDbType.Int).Value = kontaktID.Value
                    spojenie.Open()
                    prikaz.ExecuteNonQuery()
                End Using
            End Using

            ' Closing here also covers a hidden form, because ObnovitPripomienky closes only a
            ' visible one.
            If ObnovitPripomienky() = 0 Then
                ZatvaramProgramovo = True
                Me.Close()
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

End Class
