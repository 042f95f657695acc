' Edits one company contact record on a DevExpress form: it loads company and person lists, keeps
' the contact's date, time and reminder lead in step, and keeps a rich-text description in a
' PopisRtf column beside the plain-text Popis. The OK button runs kontrola to validate, then uloz,
' which merges date and time, recomputes the reminder when needed, writes the row through the
' table adapter, writes the RTF by KodKont and refreshes any parent form. The flags NacitavamData,
' NacitavamPopis and AktualizujemDatum stop event handlers from reacting while code sets values
' itself. PripomienkaZmenena and FormatovanyPopisZmeneny record edits made by the user.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls

Partial Public Class F_FirmaKontakt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears T_Firmy before filling it, so a reload does not add the same rows twice. Errors go to
    ''' zobr_chybu and are not rethrown. The Finally block clears the connection pools whether or
    ''' not the load succeeded.
    ''' </summary>
    Private Sub LoadFirmy()
        Try
            Using Connection As New SqlConnection(My.Settings.ConnString)
                SQLDataDS.T_Firmy.Clear()
                Connection.Open()
                Dim adapter As New SqlDataAdapter("SELECT * from T_Firmy ", Connection)
                adapter.Fill(SQLDataDS, "T_Firmy")
                Connection.Close()
            End Using
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            SqlConnection.ClearAllPools()
        End Try
    End Sub

    ''' <summary>
    ''' With an empty _KodFirmy the people table is only emptied. Otherwise it is refilled with the
    ''' rows whose KODFirmy matches, using a parameterized query.
    ''' </summary>
    Private Sub LoadOsoby()
        Try
            If prazdna(_KodFirmy) Then
                SQLDataDS.T_Firmy_Osoby.Clear()
            Else
                Using Connection As New SqlConnection(My.Settings.ConnString)
                    SQLDataDS.T_Firmy_Osoby.Clear()
                    Connection.Open()
                    Dim adapter As New SqlDataAdapter("SELECT * from T_Firmy_Osoby where KODFirmy = @KodFirmy", Connection)
                    adapter.SelectCommand.Parameters.AddWithValue("@KodFirmy", _KodFirmy)
                    adapter.Fill(SQLDataDS, "T_Firmy_Osoby")
                    Connection.Close()
                End Using
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            SqlConnection.ClearAllPools()
        End Try
    End Sub

    ''' <summary>
    ''' The form closes only when uloz returns 1. A -1 from kontrola shows a message and leaves the
    ''' form open. Finally restores the cursor even after Exit Sub.
    ''' </summary>
    Private Sub BT_ok_Click(sender As Object, e As EventArgs) Handles BT_ok.Click
        Try
            Cursor = Cursors.WaitCursor

            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If uloz() = 1 Then
                Close()
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 on success, or -1 after showing the error. SpojDatumACas runs first, so Datum
    ''' already holds the combined date and time when the reminder is computed and when the row is
    ''' saved.
    ''' </summary>
    Public Function uloz() As Integer
        Try
            Cursor = Cursors.WaitCursor

            SpojDatumACas()
            ' The reminder is recomputed only after the user changed one of its inputs, so saving
            ' without such a change keeps a stored reminder time as it is.
            If PripominatCheckEdit.Checked AndAlso PripomienkaZmenena Then
                AktualizujTerminPripomienky()
            End If

            If T_Firmy_KontaktyBindingSource.Current IsNot Nothing Then
                T_Firmy_KontaktyBindingSource.Current("Popis") = PopisRichTextBox.Text
            End If

            ' Validate and EndEdit push pending control values into the current row. Without them
            ' the last edit would not reach the DataTable before Update.
            Me.Validate()
            Me.T_Firmy_KontaktyBindingSource.EndEdit()
            Me.T_Firmy_KontaktyTableAdapter.Update(Me.SQLDataDS.T_Firmy_Kontakty)

            ' KodKont is read after Update because the RTF write below is keyed by it.
            _KodKont = T_Firmy_KontaktyBindingSource.Current("KodKont")
            UlozFormatovanyPopis()
            FormatovanyPopisZmeneny = False

            ' TopMost is on only while the parent form reloads, which keeps this form in front.
            ' When n is 1 the saved key is passed to the refresh; otherwise Nothing is passed.
            If Not _F_Firma Is Nothing Then
                TopMost = True
                If n = 1 Then
                    _F_Firma.ObnovitKontakty(_KodKont)
                Else
                    _F_Firma.ObnovitKontakty(Nothing)
                End If
                TopMost = False
            End If

            If Not _F_FirmyKontaktyZoznam Is Nothing Then
                TopMost = True
                If n = 1 Then
                    _F_FirmyKontaktyZoznam.Obnovit(_KodKont)
                Else
                    _F_FirmyKontaktyZoznam.Obnovit(Nothing)
                End If
                TopMost = False
            End If

            ' Resetting n to 0 lets a later NacitajFormatovanyPopis read the RTF from the
            ' database, and later saves refresh with Nothing.
            n = 0
            Return 1
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        Finally
            Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Counts problems and returns -1 if there are any, 1 otherwise. Each check also clears its
    ''' error-provider mark when it passes, so marks left from an earlier attempt disappear. An
    ''' exception also returns -1, which blocks saving.
    ''' </summary>
    Private Function kontrola() As Integer
        Try
            Dim fchyba As Integer = 0

            If prazdna(DatumDateEdit.EditValue) Then
                DxErrorProvider1.SetError(DatumDateEdit, "Vyplňte dátum.")
                fchyba += 1
            Else
                DxErrorProvider1.SetError(DatumDateEdit, "")
            End If

            ' If reminders are on but DatCasPripom is empty, the code tries once to compute it. If
            ' there is still no value, the lead combo is flagged.
            If PripominatCheckEdit.Checked Then
                If T_Firmy_KontaktyBindingSource.Current IsNot Nothing AndAlso prazdna(T_Firmy_KontaktyBindingSource.Current("DatCasPripom")) Then
                    AktualizujTerminPripomienky()
                End If

                If T_Firmy_KontaktyBindingSource.Current Is Nothing OrElse prazdna(T_Firmy_KontaktyBindingSource.Current("DatCasPripom")) Then
                    DxErrorProvider1.SetError(PredstihComboBoxEdit, "Nie je možné vypočítať termín pripomenutia.")
                    fchyba += 1
                Else
                    DxErrorProvider1.SetError(PredstihComboBoxEdit, "")
                End If
            Else
                DxErrorProvider1.SetError(PredstihComboBoxEdit, "")
            End If

            If fchyba > 0 Then
                Return -1
            Else
                Return 1
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' COL_LENGTH returns NULL only when the column is missing, so repeated calls do nothing once
    ''' PopisRtf exists. Exceptions are not caught here and reach the caller.
    ''' </summary>
    Private Sub ZabezpecStlpecPopisRtf()
        Using Connection As New SqlConnection(My.Settings.ConnString)
            Using Command As New SqlCommand("if col_length(N'dbo.T_Firmy_Kontakty', N'PopisRtf') is null " &
                                            "alter table dbo.T_Firmy_Kontakty add PopisRtf nvarchar(max) null",
                                            Connection)
                Connection.Open()
                Command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Fills the font combo with the installed font families, then preselects the default font name
    ''' and size.
    ''' </summary>
    Private Sub NastavEditorPopisu()
        cbPopisFont.Items.Clear()
        For Each rodina As FontFamily In FontFamily.Families
            cbPopisFont.Items.Add(rodina.Name)
        Next
        cbPopisFont.SelectedItem = "Segoe UI"
        cbPopisVelkost.SelectedItem = "10"
    End Sub

    ''' <summary>
    ''' NacitavamPopis is held for the whole load so that TextChanged and the font handlers neither
    ''' mark the description as changed nor rewrite Popis. Finally clears the flag even if the load
    ''' fails.
    ''' </summary>
    Private Sub NacitajFormatovanyPopis()
        NacitavamPopis = True
        Try
            Dim obyčajnýText As String = ""
            If T_Firmy_KontaktyBindingSource.Current IsNot Nothing AndAlso Not prazdna(T_Firmy_KontaktyBindingSource.Current("Popis")) Then
                obyčajnýText = T_Firmy_KontaktyBindingSource.Current("Popis").ToString
            End If

            Dim rtf As String = Nothing
            ' The RTF is fetched only when n is 0 and _KodKont is positive. In all other cases the
            ' plain Popis text is shown.
            If n = 0 AndAlso _KodKont > 0 Then
                Using con As New SqlConnection(My.Settings.ConnString)
                    Using cmd As New SqlCommand("select PopisRtf from T_Firmy_Kontakty where KodKont = @KodKont", con)
                        cmd.Parameters.Add("@KodKont", SqlDbType.Int).Value = _KodKont
                        con.Open()
                        Dim výsledok = cmd.ExecuteScalar()
                        If výsledok IsNot Nothing AndAlso výsledok IsNot DBNull.Value Then
                            rtf = výsledok.ToString
                        End If
                    End Using
                End Using
            End If

            ' For example, with a Popis of "Ahoj" and a loaded Text of "Ahoj" plus a line feed,
            ' the code selects one character at index 4 and deletes it. RTF that cannot be parsed
            ' falls back to the plain text.
            If Not String.IsNullOrEmpty(rtf) Then
                Try
                    PopisRichTextBox.Rtf = rtf
                    ' Mono's RichTextBox reads an empty paragraph more at the end of the RTF; it would be saved with each OK.
                    If PopisRichTextBox.Text = obyčajnýText & vbLf Then PopisRichTextBox.Select(obyčajnýText.Length, 1) : PopisRichTextBox.SelectedText = ""
                Catch
                    PopisRichTextBox.Text = obyčajnýText
                End Try
            Else
                PopisRichTextBox.Text = obyčajnýText
            End If
            ' Loading is not a user edit, so the changed flag starts out false.
            FormatovanyPopisZmeneny = False
        Finally
            NacitavamPopis = False
        End Try
    End Sub

    ''' <summary>
    ''' Stores the full RTF as nvarchar(max) (size -1) for the row with _KodKont. If no row has that
    ''' key, nothing is updated.
    ''' </summary>
    Private Sub UlozFormatovanyPopis()
        Using con As New SqlConnection(My.Settings.ConnString)
            Using cmd As New SqlCommand("update T_Firmy_Kontakty set PopisRtf = @PopisRtf where KodKont = @KodKont", con)
                cmd.Parameters.Add("@PopisRtf", SqlDbType.NVarChar, -1).Value = PopisRichTextBox.Rtf
                cmd.Parameters.Add("@KodKont", SqlDbType.Int).Value = _KodKont
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Keeps Popis equal to the plain text on every change, so the adapter update and kontrola see
    ''' the current text.
    ''' </summary>
    Private Sub PopisRichTextBox_TextChanged(sender As Object, e As EventArgs) Handles PopisRichTextBox.TextChanged
        If NacitavamPopis Then Exit Sub

        FormatovanyPopisZmeneny = True
        If T_Firmy_KontaktyBindingSource.Current IsNot Nothing Then
            T_Firmy_KontaktyBindingSource.Current("Popis") = PopisRichTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' SelectionFont is Nothing when the selection mixes fonts. In that case the control's own font
    ''' supplies the size and style that are kept.
    ''' </summary>
    Private Function AktualnyFontPopisu() As Font
        If PopisRichTextBox.SelectionFont IsNot Nothing Then
            Return PopisRichTextBox.SelectionFont
        Else
            Return PopisRichTextBox.Font
        End If
    End Function

    ''' <summary>
    ''' Gives focus back to the editor, so typing continues in the text after a toolbar action.
    ''' </summary>
    Private Sub OznacZmenuPopisu()
        If Not NacitavamPopis Then FormatovanyPopisZmeneny = True
        PopisRichTextBox.Focus()
    End Sub

    Private Sub cbPopisFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPopisFont.SelectedIndexChanged
        If NacitavamPopis OrElse cbPopisFont.SelectedItem Is Nothing Then Exit Sub
        Dim aktualnyFont = AktualnyFontPopisu()
        PopisRichTextBox.SelectionFont = New Drawing.Font(cbPopisFont.SelectedItem.ToString, aktualnyFont.Size, aktualnyFont.Style)
        OznacZmenuPopisu()
    End Sub

    ''' <summary>
    ''' An item that is not a number is ignored. The item "10" becomes a size of 10.0 and keeps the
    ''' current family and style.
    ''' </summary>
    Private Sub cbPopisVelkost_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPopisVelkost.SelectedIndexChanged
        If NacitavamPopis OrElse cbPopisVelkost.SelectedItem Is Nothing Then Exit Sub
        Dim veľkosť As Single
        If Not Single.TryParse(cbPopisVelkost.SelectedItem.ToString, veľkosť) Then Exit Sub
        Dim aktualnyFont = AktualnyFontPopisu()
        PopisRichTextBox.SelectionFont = New Drawing.Font(aktualnyFont.FontFamily, veľkosť, aktualnyFont.Style)
        OznacZmenuPopisu()
    End Sub

    Private Sub btnPopisBold_Click(sender As Object, e As EventArgs) Handles btnPopisBold.Click
        ZmenStylPisma(FontStyle.Bold)
    End Sub

    Private Sub btnPopisItalic_Click(sender As Object, e As EventArgs) Handles btnPopisItalic.Click
        ZmenStylPisma(FontStyle.Italic)
    End Sub

    Private Sub btnPopisUnderline_Click(sender As Object, e As EventArgs) Handles btnPopisUnderline.Click
        ZmenStylPisma(FontStyle.Underline)
    End Sub

    ''' <summary>
    ''' Xor toggles only the requested style bit. For example, Bold plus Italic Xor Bold gives
    ''' Italic, and Italic Xor Bold gives Bold plus Italic.
    ''' </summary>
    Private Sub ZmenStylPisma(styl As FontStyle)
        Dim aktualnyFont = AktualnyFontPopisu()
        PopisRichTextBox.SelectionFont = New Drawing.Font(aktualnyFont, aktualnyFont.Style Xor styl)
        OznacZmenuPopisu()
    End Sub

    Private Sub btnPopisColor_Click(sender As Object, e As EventArgs) Handles btnPopisColor.Click
        Using dialógFarby As New ColorDialog
            dialógFarby.Color = PopisRichTextBox.SelectionColor
            If dialógFarby.ShowDialog(Me) = DialogResult.OK Then
                PopisRichTextBox.SelectionColor = dialógFarby.Color
                OznacZmenuPopisu()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Turns bullets on or off for the selected paragraphs, based on the current state of the
    ''' selection.
    ''' </summary>
    Private Sub btnPopisBullets_Click(sender As Object, e As EventArgs) Handles btnPopisBullets.Click
        PopisRichTextBox.SelectionBullet = Not PopisRichTextBox.SelectionBullet
        OznacZmenuPopisu()
    End Sub

    ''' <summary>
    ''' Enabled states are updated before the loading check, so they are correct during loading too.
    ''' When reminders are switched on, the current user is filled in if nobody is set. Without a
    ''' time the lead becomes 6:00 on the contact day. With a time, a non-standard lead becomes one
    ''' hour before.
    ''' </summary>
    Private Sub PripominatCheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles PripominatCheckEdit.CheckedChanged
        NastavDostupnostPripomienky()
        If NacitavamData Then Exit Sub

        PripomienkaZmenena = True
        If PripominatCheckEdit.Checked Then
            If prazdna(KontaktKtoGridLookUpEdit.EditValue) Then KontaktKtoGridLookUpEdit.EditValue = F_Main.LoginUser.KodUser
            If prazdna(CasKontaktuTimeEdit.EditValue) Then
                PredstihComboBoxEdit.EditValue = "V deň kontaktu o 6:00"
            ElseIf Not JeStandardnyPredstih(PredstihComboBoxEdit.EditValue) Then
                PredstihComboBoxEdit.EditValue = "1 hodinu vopred"
            End If
            AktualizujTerminPripomienky()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the time and the lead label from the stored Datum and DatCasPripom. A midnight time
    ''' of day is treated as no time entered. For example, Datum at 14:00 and a reminder at 12:00
    ''' give 120 minutes, which shows "2 hodiny vopred". Rounding absorbs leftover seconds.
    ''' </summary>
    Private Sub NacitajCasAPredstih()
        Try
            CasKontaktuTimeEdit.EditValue = Nothing
            PredstihComboBoxEdit.EditValue = Nothing
            If T_Firmy_KontaktyBindingSource.Current Is Nothing OrElse prazdna(T_Firmy_KontaktyBindingSource.Current("Datum")) Then Exit Sub

            Dim dátum = CDate(T_Firmy_KontaktyBindingSource.Current("Datum"))
            If dátum.TimeOfDay <> TimeSpan.Zero Then CasKontaktuTimeEdit.EditValue = dátum
            If prazdna(T_Firmy_KontaktyBindingSource.Current("DatCasPripom")) Then Exit Sub

            ' For a contact with no time, only a reminder at exactly 6:00 that day maps to the
            ' fixed label. Any other reminder time shows as a custom term.
            If dátum.TimeOfDay = TimeSpan.Zero Then
                Dim časPripomienky = CDate(T_Firmy_KontaktyBindingSource.Current("DatCasPripom"))
                If časPripomienky = dátum.Date.AddHours(6) Then
                    PredstihComboBoxEdit.EditValue = "V deň kontaktu o 6:00"
                Else
                    PredstihComboBoxEdit.EditValue = "Vlastný termín"
                End If
                Exit Sub
            End If

            Dim rozdiel = dátum - CDate(T_Firmy_KontaktyBindingSource.Current("DatCasPripom"))
            Dim minúty = CInt(Math.Round(rozdiel.TotalMinutes))
            Select Case minúty
                Case 60
                    PredstihComboBoxEdit.EditValue = "1 hodinu vopred"
                Case 120
                    PredstihComboBoxEdit.EditValue = "2 hodiny vopred"
                Case 240
                    PredstihComboBoxEdit.EditValue = "4 hodiny vopred"
                Case 1440
                    PredstihComboBoxEdit.EditValue = "1 deň vopred"
                Case Else
                    PredstihComboBoxEdit.EditValue = "Vlastný termín"
            End Select
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A changed time is merged into the date first, then enabled states are updated. An empty time
    ''' forces the 6:00 lead, because hour-based leads need a time.
    ''' </summary>
    Private Sub CasKontaktuTimeEdit_EditValueChanged(sender As Object, e As EventArgs) Handles CasKontaktuTimeEdit.EditValueChanged
        If NacitavamData Then Exit Sub
        SpojDatumACas()
        NastavDostupnostPripomienky()
        If Not PripominatCheckEdit.Checked Then Exit Sub

        PripomienkaZmenena = True
        If prazdna(CasKontaktuTimeEdit.EditValue) Then
            PredstihComboBoxEdit.EditValue = "V deň kontaktu o 6:00"
        ElseIf Not JeStandardnyPredstih(PredstihComboBoxEdit.EditValue) Then
            PredstihComboBoxEdit.EditValue = "1 hodinu vopred"
        End If
        AktualizujTerminPripomienky()
    End Sub

    ''' <summary>
    ''' Delete and Backspace clear the whole time at once. Suppressing the key stops the editor from
    ''' editing a single digit. The clear raises EditValueChanged, which then applies the 6:00 lead.
    ''' </summary>
    Private Sub CasKontaktuTimeEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles CasKontaktuTimeEdit.KeyDown
        If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
            CasKontaktuTimeEdit.EditValue = Nothing
            e.Handled = True
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' SpojDatumACas writes to DatumDateEdit itself, so the AktualizujemDatum guard stops this
    ''' handler from running again during that write.
    ''' </summary>
    Private Sub DatumDateEdit_EditValueChanged(sender As Object, e As EventArgs) Handles DatumDateEdit.EditValueChanged
        If NacitavamData OrElse AktualizujemDatum Then Exit Sub
        SpojDatumACas()
        If PripominatCheckEdit.Checked Then
            PripomienkaZmenena = True
            AktualizujTerminPripomienky()
        End If
    End Sub

    ''' <summary>
    ''' Only the four hour-based labels trigger a recompute here. The 6:00 label and the custom-term
    ''' label leave the stored reminder alone.
    ''' </summary>
    Private Sub PredstihComboBoxEdit_EditValueChanged(sender As Object, e As EventArgs) Handles PredstihComboBoxEdit.EditValueChanged
        If NacitavamData OrElse Not PripominatCheckEdit.Checked OrElse Not JeStandardnyPredstih(PredstihComboBoxEdit.EditValue) Then Exit Sub
        PripomienkaZmenena = True
        AktualizujTerminPripomienky()
    End Sub

    ''' <summary>
    ''' The lead combo is usable only when reminders are on and a time is set. Without a time, an
    ''' empty lead defaults to 6:00 on the contact day.
    ''' </summary>
    Private Sub NastavDostupnostPripomienky()
        Dim máVlastnýČas = Not prazdna(CasKontaktuTimeEdit.EditValue)
        PredstihComboBoxEdit.Enabled = PripominatCheckEdit.Checked AndAlso máVlastnýČas
        KontaktKtoGridLookUpEdit.Enabled = PripominatCheckEdit.Checked
        If PripominatCheckEdit.Checked AndAlso Not máVlastnýČas AndAlso prazdna(PredstihComboBoxEdit.EditValue) Then
            PredstihComboBoxEdit.EditValue = "V deň kontaktu o 6:00"
        End If
    End Sub

    ''' <summary>
    ''' Combines the date part of DatumDateEdit with the time of day from the time editor. For
    ''' example, a time of 09:30 gives the date at 09:30, and no time gives midnight. The value is
    ''' written back only when it differs, which avoids an extra change event.
    ''' </summary>
    Private Sub SpojDatumACas()
        If AktualizujemDatum OrElse prazdna(DatumDateEdit.EditValue) Then Exit Sub
        Try
            AktualizujemDatum = True
            Dim dátum = CDate(DatumDateEdit.EditValue).Date
            If Not prazdna(CasKontaktuTimeEdit.EditValue) Then
                dátum = dátum.Add(CDate(CasKontaktuTimeEdit.EditValue).TimeOfDay)
            End If
            If CDate(DatumDateEdit.EditValue) <> dátum Then DatumDateEdit.EditValue = dátum
        Finally
            AktualizujemDatum = False
        End Try
    End Sub

    ''' <summary>
    ''' Only these four exact labels count as standard leads. An empty value returns False.
    ''' </summary>
    Private Function JeStandardnyPredstih(hodnota As Object) As Boolean
        If prazdna(hodnota) Then Return False
        Select Case hodnota.ToString
            Case "1 hodinu vopred", "2 hodiny vopred", "4 hodiny vopred", "1 deň vopred"
                Return True
            Case Else
                Return False
        End Select
    End Function

End Class
