''' <summary>
''' Loads rows of the V_OperacieOdpis view into SQLDataDS for a chosen date range, optionally
''' dropping rows by order and workplace codes, and binds them through BS_Tab to the pivot grid.
''' Load sets the range to the current calendar year and runs filtruj once. Only then does it attach
''' the date-change handlers, so setting the start values triggers no extra queries. filtruj is the
''' single reload path, used by load, date edits, refresh, the exclusion checkbox and the year-shift
''' buttons. It also updates the update-time field and, through PopisText, the caption, while the
''' toggle buttons only show or hide pivot fields without requerying.
''' </summary>
Public Class F_Vykony
    Private Sub F_OperacieOdvPrac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The default range covers the whole current year, from 1 January through 31 December.
            eOd.EditValue = New DateTime(Year(Today), 1, 1)
            eDo.EditValue = New DateTime(Year(Today), 12, 31)
            filtruj()
            ' Attached after the first filtruj so the two assignments above do not fire extra
            ' reloads.
            AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
            AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Filter As String, SqlPriklad As String, DatumOd As String, DatumDo As String, mimoRez As String
            mimoRez = ""
            ' When exactly one bound is set, nothing is queried and the grid keeps its previous
            ' rows; Exit Sub inside Try still runs Finally, which restores the cursor.
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
                Exit Sub
            End If
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If
            ' With both bounds empty no date condition is added, so every row of the view is
            ' loaded.
            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                Filter = " "
            Else
                ' Dates are written as unpadded year/month/day literals, e.g. 5 March 2024 becomes
                ' '2024/3/5'; both bounds are inclusive through >= and <=.
                DatumOd = "'" & eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day & "'"
                DatumDo = "'" & eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day & "'"
                Filter = " and Kdy >= " & DatumOd & " and Kdy <= " & DatumDo
            End If
            ' When checked, all conditions are ANDed: characters 3 to 5 of Prikaz must not be REA
            ' or ZRA, the text patterns must not match, and KodPrac must not be any listed code.
            If eMimoRezie.Checked = True Then
                mimoRez = " and  ((SUBSTRING(Prikaz, 3, 3) <> 'REA') AND (SUBSTRING(Prikaz, 3, 3) <> 'ZRA') AND (Prikaz NOT LIKE 'Réžia%') AND (Prikaz NOT LIKE 'Messer%') AND "
                mimoRez += " (Prikaz NOT LIKE '%RÉŽIA%') AND (KodPrac <> 1) AND (KodPrac <> 2) AND (KodPrac <> 29) AND (KodPrac <> 31) AND (KodPrac <> 37) AND (KodPrac <> 38) AND "
                mimoRez += "(KodPrac <> 39) AND (KodPrac <> 41))"
            End If
            SqlPriklad = "SELECT  * "
            SqlPriklad += " FROM V_OperacieOdpis "
            ' "1=1" lets every optional fragment start with " and" whether or not any come before
            ' it.
            SqlPriklad += " where 1=1 " & Filter & mimoRez

            ' Cleared first because Fill appends to the existing table; without this, rows from
            ' earlier ranges would stay.
            SQLDataDS.V_OperacieOdpis.Clear()
            Using SQLConnDeb As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLConnDeb.Open()
                Dim Adapter As New SqlClient.SqlDataAdapter(SqlPriklad, SQLConnDeb)
                Adapter.Fill(SQLDataDS, "V_OperacieOdpis")
                SQLConnDeb.Close()
            End Using

            BS_Tab.DataSource = SQLDataDS
            BS_Tab.DataMember = "V_OperacieOdpis"
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

            PopisText()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub PopisText()
        Try
            Dim obd As String
            Dim txZoz As String
            txZoz = "Výkony "
            obd = ""
            ' The period is shown only when both dates are set; its format follows the current
            ' culture's short date.
            If Not prazdna(eOd.EditValue) And Not prazdna(eDo.EditValue) Then
                obd = ", obdobie od: " & eOd.DateTime.ToShortDateString.ToString & " do: " & eDo.DateTime.ToShortDateString.ToString
            End If
            txZoz += obd
            lPopis.Text = txZoz
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub pivotGridControl1_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles PivotGridControl1.FieldValueDisplayText
        Try
            ' Only grand-total headers are renamed; all other field values keep their own text.
            If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
                e.DisplayText = "Spolu"
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportPivotXls(PivotGridControl1)
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub btnZobPolia_Click(sender As Object, e As EventArgs) Handles btnZobPolia.Click
        PivotGridControl1.FieldsCustomization()
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        fieldPracoviskanazov.Visible = True
    End Sub


    ''' <summary>
    ''' Each toggle below only shows or hides one pivot field; the loaded data is unchanged.
    ''' </summary>
    Private Sub btnPracoviska_CheckedChanged(sender As Object, e As EventArgs) Handles btnPracoviska.CheckedChanged
        If btnPracoviska.Checked Then
            fieldPracoviskanazov.Visible = True
        Else
            fieldPracoviskanazov.Visible = False
        End If
    End Sub

    Private Sub btnPracovnici_CheckedChanged(sender As Object, e As EventArgs) Handles btnPracovnici.CheckedChanged
        If btnPracovnici.Checked Then
            fieldPrac.Visible = True
        Else
            fieldPrac.Visible = False
        End If
    End Sub

    Private Sub btnZakazky_CheckedChanged(sender As Object, e As EventArgs) Handles btnZakazky.CheckedChanged
        If btnZakazky.Checked Then
            fieldPrikaz.Visible = True
        Else
            fieldPrikaz.Visible = False
        End If
    End Sub

    Private Sub btnPostupy_CheckedChanged(sender As Object, e As EventArgs) Handles btnPostupy.CheckedChanged
        If btnPostupy.Checked Then
            fieldIp.Visible = True
        Else
            fieldIp.Visible = False
        End If
    End Sub

    Private Sub btnNazvyPost_CheckedChanged(sender As Object, e As EventArgs) Handles btnNazvyPost.CheckedChanged
        If btnNazvyPost.Checked Then
            fieldPostNaz.Visible = True
        Else
            fieldPostNaz.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Changing the exclusion reloads at once, because mimoRez is rebuilt only inside filtruj.
    ''' </summary>
    Private Sub eMimoRezie_CheckedChanged(sender As Object, e As EventArgs) Handles eMimoRezie.CheckedChanged
        filtruj()
    End Sub

    Private Sub btnRokHore_Click(sender As Object, e As EventArgs) Handles btnRokHore.Click
        ' Detached so shifting both dates makes one query rather than two. For example, with
        ' 1.1.2024–31.12.2024, moving eOd first gives 1.1.2025, which is later than eDo, and the
        ' handler would show the OD > DO message.
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        ' AddYears keeps the month and day where it can; 29 February becomes 28 February.
        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)
        filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub btnRokDole_Click(sender As Object, e As EventArgs) Handles btnRokDole.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        ' Only the bounds that are set are shifted; if just one is set, filtruj stops at its
        ' one-bound check.
        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        filtruj()
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub
End Class
