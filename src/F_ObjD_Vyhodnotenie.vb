' Loads order totals without VAT from the V_ObjD_Vyhodnotenie view for the date range in eOd and
' eDo and shows them in the grObj pivot grid. On load, TypZobr picks the pivot layout, and then
' filtruj runs the query and rebinds the grid. After that, a change to either date, the refresh
' button or the two year buttons each reload through filtruj. The date-change handler is attached
' only after the first load, and the year buttons detach it while they shift both dates, so each
' action runs one query. Errors are passed to zobr_chybu together with the name of the failing
' method.
Imports System.Data.SqlClient

Imports ObdeBex.M_Rozne
Imports DevExpress.XtraEditors
Imports System.Reflection

Public Class F_ObjD_Vyhodnotenie

    ''' <summary>
    ''' TypZobr = 1 - poobdobiach
    ''' TypZobr = 2 - po odberateľoch
    ''' </summary>
    Public Property TypZobr As Integer


    ''' <summary>
    ''' TypZobr must be set before the form is shown; any value other than 1 or 2 keeps the designer
    ''' layout but still loads data.
    ''' </summary>
    Private Sub F_DosleObjPoObd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- nastavenie dat defa
        eOd.DateTime = FirstDayOfMonth(datetime_server())
        ' The default range runs from the first day of the current month to the end of the year.
        eDo.DateTime = New DateTime(datetime_server().Year, 12, 31)
        If Me.TypZobr = 1 Then
            ZobrazPoObdobiach()
        ElseIf Me.TypZobr = 2 Then
            ZobrazPoOdberateloch()
        End If

        ' The handlers are attached after this call, so setting the default dates above does not
        ' start two extra queries.
        filtruj()

        ' Refresh After Date Time changed
        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub

    ''' <summary>
    ''' Moves every field to the filter area first, so only the three fields placed below stay
    ''' visible: year-month in rows, company abbreviation in columns and the sum without VAT in
    ''' cells.
    ''' </summary>
    Private Sub ZobrazPoObdobiach()

        Try

            ' NVIsible FieldOdberatel
            For Each p In Me.grObj.Fields
                p.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
            Next
            Me.fieldDatumRokMes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea

            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea

            ' Rows are ordered by their total of fieldSpoluBezDPH, with the largest first, rather
            ' than by date.
            Me.fieldDatumRokMes.SortBySummaryInfo.Field = fieldSpoluBezDPH
            Me.fieldDatumRokMes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending

            Me.lPopis.Text = "Objednávky po obdobiach"
            ' The rectangle starts at the top-left cell and spans every column and row, so the
            ' whole grid is selected; this is repeated after each layout or data change.
            Me.grObj.Cells.Selection = New Rectangle(0, 0, Me.grObj.Cells.ColumnCount, Me.grObj.Cells.RowCount)

        Catch ex As Exception
            zobr_chybu(MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same reset as ZobrazPoObdobiach but puts fieldFirma in the rows, sorted by its
    ''' total in descending order and widened to 300.
    ''' </summary>
    Private Sub ZobrazPoOdberateloch()

        Try

            ' NVIsible FieldOdberatel
            For Each p In Me.grObj.Fields
                p.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
            Next

            Me.fieldFirma.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea

            fieldFirma.SortBySummaryInfo.Field = Me.fieldSpoluBezDPH
            fieldFirma.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending
            fieldFirma.Width = 300

            Me.lPopis.Text = "Objednávky po odberateľoch za obdobie"

            Me.grObj.Cells.Selection = New Rectangle(0, 0, Me.grObj.Cells.ColumnCount, Me.grObj.Cells.RowCount)

        Catch ex As Exception
            zobr_chybu(MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

    Private Sub datum_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        filtruj()
    End Sub


    ''' <summary>
    ''' Rebuilds the query from the two dates and a set of fixed conditions, then fills the dataset
    ''' table and rebinds the grid; each exit path returns the cursor to normal in Finally.
    ''' </summary>
    Private Sub filtruj()

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim SelCommand As SqlDataAdapter
            Dim retazec As String
            Dim SelComm As String = ""
            Dim OdDat As String
            Dim DoDat As String
            Dim SelComNeuzatv As String
            Dim vVystupyNaOsob As String = ""

            SelComNeuzatv = ""

            ' When only one of the two dates is set, the method returns with no query and the grid
            ' keeps its old rows; when both are empty, no date condition is added.
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
                Exit Sub
            End If

            ' A reversed range shows a message and leaves the current data in place.
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If


            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                retazec = " "
            Else
                ' Builds an unpadded year/month/day literal, so the fifth of March of 2024 becomes
                ' '2024/3/5'.
                OdDat = "'" & eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day & "'"
                DoDat = "'" & eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day & "'"
                retazec = " and " & _
                    "Datum >= " & OdDat & " and " & _
                    "Datum <= " & DoDat
            End If


            ' The fixed conditions keep rows with RelTPObj = 1 and DatStorn empty, and drop the
            ' listed RefAD values for each Spol.
            SelComm = " and (RelTPObj =1 )"

            SelComNeuzatv = " and DatStorn is null"
            vVystupyNaOsob = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"

            ' Clearing before Fill stops rows that no longer match the range from staying in the
            ' table.
            Me.SQLDataDS.V_ObjD_Vyhodnotenie.Clear()

            Dim SelComm2 As String
            SelComm2 = "select * from V_ObjD_Vyhodnotenie where 1=1 " & retazec & SelComm & vVystupyNaOsob & vVystupyNaOsob & SelComNeuzatv

            Using mySpojenie As New SqlConnection(My.Settings.ConnString)
                mySpojenie.Open()

                SelCommand = New SqlDataAdapter(SelComm2, mySpojenie)
                SelCommand.Fill(SQLDataDS, "V_ObjD_Vyhodnotenie")

                mySpojenie.Close()
            End Using

            Me.VObjednavkyBindingSource.DataSource = SQLDataDS
            Me.VObjednavkyBindingSource.DataMember = "V_ObjD_Vyhodnotenie"

            ' The update time shown on the form is read again on every reload.
            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Obj", "KodAkt = 0")

            Me.grObj.Cells.Selection = New Rectangle(0, 0, Me.grObj.Cells.ColumnCount, Me.grObj.Cells.RowCount)

        Catch ex As Exception
            zobr_chybu(MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub

    '-------------------------------------------------------------------------------
    Private Sub btnExportXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportXls.Click
        ExportPivotXls(grObj)
    End Sub

    '-------------------------------------------------------------------------------
    Private Sub BT_obnovit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    ''' <summary>
    ''' Value 1 puts fieldDatumRokTyzd in rows, 2 puts fieldDatumRokMes, 3 puts fieldDatumRokQ and 4
    ''' puts fieldDatumRok; any other value leaves every field in the filter area. sender.editvalue
    ''' is late-bound.
    ''' </summary>
    Private Sub eVybObdobia_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        For Each p In Me.grObj.Fields
            p.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Next

        If sender.editvalue = 1 Then
            Me.fieldDatumRokTyzd.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        End If

        If sender.editvalue = 2 Then
            Me.fieldDatumRokMes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea

            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        End If

        If sender.editvalue = 3 Then
            Me.fieldDatumRokQ.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        End If

        If sender.editvalue = 4 Then
            Me.fieldDatumRok.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
            Me.fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
            Me.fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        End If

        Me.grObj.Cells.Selection = New Rectangle(0, 0, Me.grObj.Cells.ColumnCount, Me.grObj.Cells.RowCount)

    End Sub

    ''' <summary>
    ''' Moves both dates one year forward, so a range from the first of March to the end of December
    ''' shifts by a year. A start on 29 February becomes 28 February. Detaching the handlers keeps
    ''' the two assignments from each starting a query.
    ''' </summary>
    Private Sub btnRokHore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRokHore.Click

        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        eOd.DateTime = eOd.DateTime.AddYears(1)
        eDo.DateTime = eDo.DateTime.AddYears(1)

        filtruj()


        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub


    ''' <summary>
    ''' Unlike btnRokHore, only a date that is set is shifted. filtruj catches its own errors, so
    ''' the handlers are always attached again.
    ''' </summary>
    Private Sub btnRokDole_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRokDole.Click

        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)

        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub

End Class
