' Shows order totals in a DevExpress pivot grid, either by period or by customer, with a chart
' whose series can switch between bar and line views. TypZobr must be set before the form loads:
' Load sets a default date range, lays out the pivot fields for the chosen mode and runs filtruj
' once. filtruj builds a WHERE clause from the date editors and fixed conditions, refills the
' V_Objednavky table in SQLDataDS and rebinds it. The date-change handlers are attached only after
' that first load, and the year buttons detach them while shifting both dates, so each action
' queries once.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid

Public Class F_ObjSkutocnost

    'Typ zobrazenia 1= PoObdobiach a 2=PoOdberateloch
    Private _TypZobr As Integer
    ''' <summary>
    ''' Read only in Load, so changing it later has no effect; values other than 1 or 2 keep the
    ''' designer layout.
    ''' </summary>
    Public Property TypZobr() As Integer
        Get
            Return _TypZobr
        End Get
        Set(ByVal value As Integer)
            _TypZobr = value
        End Set
    End Property

    Private Sub F_DosleObjPoObd_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        'Nastavim prishtotne hodnoty datumu OD - Do
        eOd.DateTime = FirstDayOfMonth(datetime_server())
        ' A server date in mid-March gives a range from 1 March to 31 December of the same year.
        eDo.DateTime = New DateTime(datetime_server.Year, 12, 31)
        If _TypZobr = 1 Then
            'Zobrazenie statistiky PoObdobiach
            ZobrazPoObdobiach()
        ElseIf _TypZobr = 2 Then
            'Zobrazenie statistiky PoOdberateloch
            ZobrazPoOdberateloch()
        End If
        ' This is the only initial load; the handlers below are attached afterwards so setting the
        ' default dates above does not trigger extra queries.
        Call filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    Private Sub ZobrazPoObdobiach()
        Try
            ' Every field is parked in the filter area first, so nothing from the previous layout
            ' stays in rows, columns or data.
            For Each item In grObj.Fields
                item.area = PivotArea.FilterArea
            Next

            Me.fieldDatumRokMes.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
            'Zoradenie
            Me.fieldDatumRokMes.SortBySummaryInfo.Field = Me.fieldSpoluBezDPH
            Me.fieldDatumRokMes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending

            ' The period selector is shown only in this mode; its handler swaps which date field
            ' forms the rows.
            eVybObdobia.Visible = True

            lPopis.Text = "Objednávky po obdobiach"

            'Vyselektujem vsetky bunky
            grObj.Cells.Selection = New Rectangle(0, 0, grObj.Cells.ColumnCount, grObj.Cells.RowCount)

        Catch ex As Exception
            ' Errors are reported with the method name and full exception text and are not
            ' rethrown, so the form stays open with its previous layout.
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub
    Private Sub ZobrazPoOdberateloch()
        Try
            For Each item In grObj.Fields
                item.area = PivotArea.FilterArea
            Next

            Me.fieldFirma.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
            'Zoradenie
            Me.fieldFirma.SortBySummaryInfo.Field = Me.fieldSpoluBezDPH
            Me.fieldFirma.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending

            'Vypnem vyber obdobie, nepotrebujem
            eVybObdobia.Visible = False
            'nastavim aby bola vacsia sirka firmy
            Me.fieldFirma.Width = 300

            lPopis.Text = "Objednávky po odberateľoch za obdobie"

            'Vyselektujem vsetky bunky
            grObj.Cells.Selection = New Rectangle(0, 0, grObj.Cells.ColumnCount, grObj.Cells.RowCount)

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

    Private Sub ZmenTypGrafu()
        Dim pocetSeries As Integer
        pocetSeries = ChartControl1.Series.Count
        ' Value 1 gives bars, 2 gives lines, and anything else, including an empty selection,
        ' falls back to bars.
        If eTypGrafu.EditValue = 1 Then
            'Stlpcovy
            For i = 0 To pocetSeries - 1
                ChartControl1.Series(i).ChangeView(ViewType.Bar)
            Next
        ElseIf eTypGrafu.EditValue = 2 Then
            'ciarovy
            For i = 0 To pocetSeries - 1
                ChartControl1.Series(i).ChangeView(ViewType.Line)
            Next
        Else
            For i = 0 To pocetSeries - 1
                ChartControl1.Series(i).ChangeView(ViewType.Bar)
            Next
        End If
    End Sub

    Private Sub datum_EditValueChanged(sender As System.Object, e As System.EventArgs)
        filtruj()
    End Sub

    ''' <summary>
    ''' Validates the date pair, assembles the query, refills the dataset and rebinds, reporting any
    ''' error through zobr_chybu.
    ''' </summary>
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim SelectString As String
            Dim WhereDatObd As String
            Dim WhereCis As String
            Dim WhereSpol As String

            SelectString = ""
            WhereCis = ""
            WhereSpol = ""

            'Overenia
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
                'Ak je len jeden dátum - > neduplikujem program
                Exit Sub
            End If

            'datumy nie su v poriadku
            If eOd.DateTime > eDo.DateTime Then
                ' Both early exits leave the previous rows in the dataset; the Finally block still
                ' restores the cursor.
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If

            'OBDOBIE
            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                ' Only reached here with both dates empty, so no date condition is applied.
                WhereDatObd = " "
            Else
                Dim s1 As String
                Dim s2 As String
                ' Builds a quoted year/month/day literal without zero padding, so 5 March becomes
                ' year/3/5.
                s1 = "'" & eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day & "'"
                s2 = "'" & eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day & "'"
                ' Both bounds are inclusive.
                WhereDatObd = " and Datum >= " & s1 & " and Datum <= " & s2
            End If

            'CisloZak
            'RelTPObj =1 - Len ci su podauane reklamacie cisloZak = A alebo U a RefAD <> 2 
            WhereCis = " and (RelTPObj =1 )"

            'uznanie objednavky
            SelectString = " and DatStorn is null"

            'Neberiem do uvahy objednavky medzi spolocnostami
            WhereSpol = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"


            'V-Objednavky
            Me.SQLDataDS.V_Objednavky.Clear()
            Dim sqlComm As String
            ' The "1=1" lets every following fragment begin with " and" regardless of which ones
            ' are empty.
            sqlComm = "select * from V_Objednavky where 1=1 " & WhereDatObd & WhereCis & WhereSpol & WhereSpol & SelectString

            ' A new connection is opened and disposed per call; the table was cleared above, so
            ' Fill does not append to old rows.
            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim da As New SqlClient.SqlDataAdapter(sqlComm, conn)
                da.Fill(Me.SQLDataDS, "V_Objednavky")
                conn.Close()
            End Using

            ' Reassigning DataSource and DataMember after the fill makes the pivot grid pick up
            ' the new rows.
            Me.VObjednavkyBindingSource.DataSource = Me.SQLDataDS

            Me.VObjednavkyBindingSource.DataMember = "V_Objednavky"

            ' Shows the last update time read from column Obj of T_CasAktualizacie for the row
            ' with KodAkt = 0.
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Obj", "KodAkt = 0")

            'Vyselektujem vsetky bunky
            grObj.Cells.Selection = New Rectangle(0, 0, grObj.Cells.ColumnCount, grObj.Cells.RowCount)
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Runs on errors and on the early Exit Sub paths, so the wait cursor never stays set.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
        ExportPivotXls(grObj)
    End Sub

    Private Sub btnGrafToXls_Click(sender As System.Object, e As System.EventArgs) Handles btnGrafToXls.Click
        ExportGrafXls(ChartControl1)
    End Sub

    Private Sub eTypGrafu_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles eTypGrafu.SelectedIndexChanged
        ' Reapplies the chosen view to every current series.
        ZmenTypGrafu()
    End Sub

    Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
        ' Re-runs the query with the current dates, e.g. to pick up new data without changing the
        ' range.
        filtruj()
    End Sub

    Private Sub ChartControl1_BoundDataChanged(sender As System.Object, e As System.EventArgs) Handles ChartControl1.BoundDataChanged
        ' Rebinding can change the series, so the chosen view is applied again after each data
        ' change.
        ZmenTypGrafu()
    End Sub

    Private Sub eVybObdobia_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles eVybObdobia.SelectedIndexChanged
        For Each item In grObj.Fields
            item.area = PivotArea.FilterArea
        Next
        ' 1 puts fieldDatumRokTyzd in the rows, 2 fieldDatumRokMes, 3 fieldDatumRokQ and 4
        ' fieldDatumRok; any other value leaves every field in the filter area.
        If sender.editvalue = 1 Then
            Me.fieldDatumRokTyzd.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
        End If
        If sender.editvalue = 2 Then
            Me.fieldDatumRokMes.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
        End If
        If sender.editvalue = 3 Then
            Me.fieldDatumRokQ.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
        End If
        If sender.editvalue = 4 Then
            Me.fieldDatumRok.Area = PivotArea.RowArea
            Me.fieldSpolSkratka.Area = PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = PivotArea.DataArea
        End If
        'Vyselektujem vsetky bunky
        grObj.Cells.Selection = New Rectangle(0, 0, grObj.Cells.ColumnCount, grObj.Cells.RowCount)
    End Sub


    Private Sub btnRokHore_Click(sender As System.Object, e As System.EventArgs) Handles btnRokHore.Click
        'Pozastavim Datetedit1_datechanged
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        ' Without detaching, each of the two date assignments would run filtruj, and the first run
        ' would see a temporarily shifted start with the old end.
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        eOd.DateTime = eOd.DateTime.AddYears(1)
        ' A 1 March to 31 December range becomes the same days one year later; AddYears on 29
        ' February yields 28 February.
        eDo.DateTime = eDo.DateTime.AddYears(1)

        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        ' Reattached only after the single filtruj call, restoring normal reaction to manual
        ' edits.
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub

    Private Sub btnRokDole_Click(sender As System.Object, e As System.EventArgs) Handles btnRokDole.Click

        'Pozastavim Datetedit1_datechanged
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        ' Unlike the forward button, only non-empty dates are shifted, so an empty editor stays
        ' empty and filtruj then treats the range as incomplete or absent.
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)

        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged


    End Sub


End Class
