' Builds a pivot-table report and chart over the V_ZvarackyZaznamy records for one month,
' optionally narrowed to one device. Zobrazenie is the central step: it resets every pivot field,
' places row fields by the grouping in _typ and data fields by the measure in _CoZobrazit, then
' calls LoadData to refill the dataset and selects every cell. LoadData builds the SQL from
' whichever filters are filled in and adds a computed shift column. Chart handlers apply the chart
' type, trend line and labels in that order after the chart's data changes, because the trend step
' expects the view type that the type step sets.
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.Skins
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts

Public Class F_DatovaZostava_PocetnostVyroby
    ''' <summary>
    ''' The grouping mode read by Zobrazenie through its backing field _typ; the type selector
    ''' writes it back in vpTyp_SelectedIndexChanged.
    ''' </summary>
    Property typ As Integer
    ''' <summary>
    ''' Chooses which data fields Zobrazenie shows (1 to 5). No code in this class assigns it, so
    ''' its value must be set before the form loads.
    ''' </summary>
    Property CoZobrazit As Integer
    ''' <summary>
    ''' Holds the label switch as last read by GrafZobrazLabel.
    ''' </summary>
    Dim _ZobrLabels As Boolean = False

    ''' <summary>
    ''' Sets the default range to the current calendar month before the first build, so LoadData
    ''' filters by date from the start.
    ''' </summary>
    Private Sub F_DatovaZostava_PocetnostVyroby_Load(sender As Object, e As EventArgs) Handles Me.Load
        vpTyp.EditValue = _typ
        vpDatumOd.EditValue = FirstDayOfMonth(Today)
        vpDatumDo.EditValue = LastDayOfMonth(Today)
        ' Forces day grouping (1) in the selector, overriding the _typ value assigned a few lines
        ' above.
        vpTyp.EditValue = 1

        Zobrazenie()
    End Sub

    ''' <summary>
    ''' Refills V_ZvarackyZaznamy from the database, adding a WHERE clause for each filter that has
    ''' a value. Failures are reported and leave the table empty rather than being thrown.
    ''' </summary>
    Private Sub LoadData()
        Try
            Cursor = Cursors.WaitCursor

            Dim sSQL As String = ""
            Dim vsWhereZariadenie As String = ""
            Dim vsWhereDatum As String = ""
            Dim dDatumOd As Object = Nothing
            Dim dDatumDo As Object = Nothing
            ' The device filter is added only when a device is selected; otherwise every device is
            ' included.
            If Not prazdna(vpZariadenie.EditValue) Then
                vsWhereZariadenie = " and zvaracka = @zvaracka"
            End If


            ' The date filter is dropped if either bound is missing. For example, 3rd 14:30 to 5th
            ' becomes StartovaciCas in [3rd 00:00, 6th 00:00).
            If vpDatumOd.EditValue = Nothing Or vpDatumDo.EditValue = Nothing Then
                vsWhereDatum = " "
            Else
                ' The time parts are dropped; the lower bound is midnight of the start date and the
                ' upper bound is midnight after the end date, so the whole last day is included.
                dDatumOd = New Date(CInt(vpDatumOd.EditValue.year), CInt(vpDatumOd.EditValue.month), CInt(vpDatumOd.EditValue.day))
                dDatumDo = New Date(CInt(vpDatumDo.EditValue.Year), CInt(vpDatumDo.EditValue.month), CInt(vpDatumDo.EditValue.day)).AddDays(1)

                vsWhereDatum = " and StartovaciCas >= @DatumOd and StartovaciCas < @DatumDo"
            End If

            ' Clearing first stops Fill from adding the new rows to the results of the previous
            ' query.
            SQLDataDS.V_ZvarackyZaznamy.Clear()
            Using SQLConn As New SqlConnection(My.Settings.ConnString)
                SQLConn.Open()

                ' Smena is 2 for a start time after 15:00:00 and 1 otherwise. A start at exactly
                ' 15:00:00 counts as shift 1, and 15:00:01 counts as shift 2.
                sSQL = "select *,(case when cast(StartovaciCas as time) > '15:00:00' then 2 else 1 end) as Smena from V_ZvarackyZaznamy where 1=1 " & vsWhereZariadenie & vsWhereDatum

                Dim da As SqlDataAdapter = New SqlDataAdapter(sSQL, SQLConn)
                ' Parameters are added only for clauses that were appended, so each placeholder in
                ' sSQL has a matching value.
                If vsWhereZariadenie <> "" Then
                    da.SelectCommand.Parameters.AddWithValue("@zvaracka", CStr(vpZariadenie.EditValue))
                End If
                If dDatumOd IsNot Nothing Then
                    da.SelectCommand.Parameters.AddWithValue("@DatumOd", dDatumOd)
                    da.SelectCommand.Parameters.AddWithValue("@DatumDo", dDatumDo)
                End If
                da.Fill(Me.SQLDataDS, "V_ZvarackyZaznamy")
                SQLConn.Close()
            End Using
        Catch ex As Exception
            ' Shows the method name and the full exception text; the Finally block still restores
            ' the cursor.
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the pivot layout and then reloads the data. Calling it again fully replaces the
    ''' previous layout, because every field is reset first.
    ''' </summary>
    Private Sub Zobrazenie()
        'all disabled
        For Each field In Me.grZvarackyZaznamy.Fields
            ' Sending every field to the filter area and hiding it means that only the fields
            ' switched on below stay visible.
            field.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
            field.visible = False
        Next

        ' _typ 5 ("Po zmenách") adds shift under day, 1 is day, 2 is month, 3 is year and 4 is week. Any other
        ' value adds no row fields.
        If _typ = 5 Then
            Rok.Area = PivotArea.RowArea
            Rok.Visible = True
            Mesiac.Area = PivotArea.RowArea
            Mesiac.Visible = True
            fieldden1.Area = PivotArea.RowArea
            fieldden1.Visible = True
            smenaField.Area = PivotArea.RowArea
            smenaField.Visible = True
        End If

        ' Modes 1 and 5 differ only by the shift field that 5 adds under day.
        If _typ = 1 Then
            Rok.Visible = True
            Rok.Area = PivotArea.RowArea
            Mesiac.Visible = True
            Mesiac.Area = PivotArea.RowArea
            fieldden1.Visible = True
            fieldden1.Area = PivotArea.RowArea
        End If
        If _typ = 2 Then
            Rok.Visible = True
            Rok.Area = PivotArea.RowArea
            Mesiac.Visible = True
            Mesiac.Area = PivotArea.RowArea
        End If
        If _typ = 3 Then
            Rok.Visible = True
            Rok.Area = PivotArea.RowArea
        End If
        If _typ = 4 Then
            Rok.Visible = True
            Rok.Area = PivotArea.RowArea
            Mesiac.Visible = True
            Mesiac.Area = PivotArea.RowArea
            fieldTyzden.Visible = True
            fieldTyzden.Area = PivotArea.RowArea
        End If


        ' Only one measure block can match, and a value outside 1 to 5 leaves the data area empty
        ' while the caption keeps its old text.
        If _CoZobrazit = 1 Then
            fieldVyrobenyDielec1.Visible = True
            fieldVyrobenyDielec1.Area = PivotArea.DataArea

            lPopis.Text = "Početnosť výroby"

        End If

        If _CoZobrazit = 2 Then
            fieldZapnutie.Visible = True
            fieldZapnutie.Area = PivotArea.DataArea
            fieldVypnutie.Visible = True
            fieldVypnutie.Area = PivotArea.DataArea

            lPopis.Text = "Počet zapnutí a vypnutí"
        End If

        ' Only the hours field goes to the data area. The total and minutes fields become visible
        ' but stay in the filter area from the reset.
        If _CoZobrazit = 3 Then
            fieldDobaChoduStroja.Visible = True
            fieldDobaChoduStrojaHod.Visible = True
            fieldDobaChoduStrojaMin.Visible = True

            fieldDobaChoduStrojaHod.Area = PivotArea.DataArea

            lPopis.Text = "Doba chodu"
        End If

        ' Shows the total number of stops next to its split into normal stops, error stops, a
        ' user-interruption count and several counts for specific error codes.
        If _CoZobrazit = 4 Then
            fieldVypnutie.Visible = True
            fieldVypnutie.Area = PivotArea.DataArea

            fieldVypnutieNormal.Visible = True
            fieldVypnutieNormal.Area = PivotArea.DataArea

            fieldVypnutieChyba.Visible = True
            fieldVypnutieChyba.Area = PivotArea.DataArea

            fieldPocetChyb16711.Visible = True
            fieldPocetChyb16711.Area = PivotArea.DataArea

            fieldPocetChyb16712.Visible = True
            fieldPocetChyb16712.Area = PivotArea.DataArea

            fieldPocetChyb99999.Visible = True
            fieldPocetChyb99999.area = PivotArea.dataarea

            fieldPocetChyb11124.visible = True
            fieldPocetChyb11124.area = PivotArea.dataarea

            fieldPocetChyb382.visible = True
            fieldPocetChyb382.area = PivotArea.dataarea

            fieldPocetChyb11216.visible = True
            fieldPocetChyb11216.area = PivotArea.dataarea

            fieldChybaPrerusenieUzivatelom.visible = True
            fieldChybaPrerusenieUzivatelom.area = PivotArea.dataarea

            lPopis.Text = "Dôvody vypnutia stroja"
        End If

        ' Compares total running time with welding time and time spent in error and maintenance;
        ' hours go to the data area, and the total and minutes variants stay in the filter area.
        If _CoZobrazit = 5 Then
            fieldDobaChoduStroja.Visible = True
            fieldDobaChoduStrojaHod.Visible = True
            fieldDobaChoduStrojaMin.Visible = True
            fieldDobaChoduStrojaHod.Area = PivotArea.DataArea

            fieldCasZvarania1.Visible = True
            fieldCasZvaraniaHod.Visible = True
            fieldCasZvaraniaMin.Visible = True

            fieldCasZvaraniaHod.Area = PivotArea.DataArea

            fieldDobaVChybeMin.visible = True
            fieldDobaVChybeMin.area = PivotArea.dataarea

            fieldDobaVUdrzbeMin.visible = True
            fieldDobaVUdrzbeMin.area = PivotArea.DataArea

            lPopis.Text = "Celkový a efektívny čas prevádzky"
        End If
        ' The data is loaded after the layout is set. The selection that follows then spans the
        ' full ColumnCount by RowCount of the rebuilt grid.
        Me.LoadData()

        'select all
        grZvarackyZaznamy.Cells.Selection = New Rectangle(0, 0, grZvarackyZaznamy.Cells.ColumnCount, grZvarackyZaznamy.Cells.RowCount)
    End Sub

    ''' <summary>
    ''' Stores the chosen grouping and rebuilds, which also reloads the data.
    ''' </summary>
    Private Sub vpTyp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpTyp.SelectedIndexChanged
        _typ = vpTyp.EditValue
        Zobrazenie()
    End Sub

    Private Sub grZvarackyZaznamy_FieldValueDisplayText(sender As Object, e As PivotFieldDisplayTextEventArgs) Handles grZvarackyZaznamy.FieldValueDisplayText

    End Sub

    ''' <summary>
    ''' Switches every series to bar for 1 and line for 2; any other value also gives bar.
    ''' </summary>
    Private Sub ZmenTypGrafu()
        Dim iPocet As Integer = ChartControl1.Series.Count
        Dim i As Integer

        If eTypGrafu.EditValue = 1 Then
            For i = 0 To iPocet - 1
                ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            Next
        ElseIf eTypGrafu.EditValue = 2 Then
            For i = 0 To iPocet - 1
                ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Line)
            Next
        Else
            For i = 0 To iPocet - 1
                ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            Next
        End If

    End Sub

    Private Sub btnGrafToXls_Click(sender As Object, e As EventArgs) Handles btnGrafToXls.Click
        ExportGrafXls(ChartControl1)
    End Sub

    Private Sub eTypGrafu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eTypGrafu.SelectedIndexChanged
        ZmenTypGrafu()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportPivotXls(grZvarackyZaznamy)
    End Sub

    ''' <summary>
    ''' Rebuilds and reloads the pivot, then reapplies the chart type to the series.
    ''' </summary>
    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Zobrazenie()
        ZmenTypGrafu()
    End Sub

    ''' <summary>
    ''' Type must come before trend, because GrafZobrazTrend casts each series view to
    ''' LineSeriesView or BarSeriesView according to eTypGrafu and expects the views to match.
    ''' </summary>
    Private Sub ChartControl1_BoundDataChanged(sender As Object, e As EventArgs) Handles ChartControl1.BoundDataChanged
        'toto sa nastavi po nacitani udajov

        ZmenTypGrafu()
        GrafZobrazTrend()
        GrafZobrazLabel()
    End Sub

    Private Sub eZobrLabel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eZobrLabel.SelectedIndexChanged
        GrafZobrazLabel()
    End Sub

    ''' <summary>
    ''' Applies the label switch to every series, and is also run after each chart data change so
    ''' that new series follow it.
    ''' </summary>
    Private Sub GrafZobrazLabel()
        _ZobrLabels = eZobrLabel.EditValue
        Dim iPocet As Integer = ChartControl1.Series.Count


        If _ZobrLabels Then
            For i = 0 To iPocet - 1
                'akykolvek chart
                ChartControl1.Series(i).LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]

            Next
        Else
            For i = 0 To iPocet - 1
                'akykolvek chart
                ChartControl1.Series(i).LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
            Next
        End If
    End Sub

    Private Sub eZobrTrend_CheckedChanged(sender As Object, e As EventArgs) Handles eZobrTrend.CheckedChanged
        GrafZobrazTrend()
    End Sub

    ''' <summary>
    ''' Clears the indicators of each series and, when the trend box is checked, adds one dash-dot
    ''' regression line. For a type other than 1 or 2 the series are left untouched.
    ''' </summary>
    Private Sub GrafZobrazTrend()
        'dynamicke pridanie trendu - http://www.devexpress.com/Support/Center/p/B163138.aspx
        Dim iPocet As Integer = ChartControl1.Series.Count


        For i = 0 To iPocet - 1
            If eTypGrafu.EditValue = 2 Then
                Dim lSeriesView As DevExpress.XtraCharts.LineSeriesView = ChartControl1.Series(i).View
                If eZobrTrend.Checked Then

                    ' Clearing before adding keeps each series at no more than one regression line
                    ' from this method, however often it runs.
                    lSeriesView.Indicators.Clear()

                    ' Add a new regression line to series. 
                    Dim regressionLine As New RegressionLine("a")
                    regressionLine.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
                    lSeriesView.Indicators.Add(regressionLine)
                Else
                    lSeriesView.Indicators.Clear()
                End If
            End If


            If eTypGrafu.EditValue = 1 Then
                Dim lSeriesView As DevExpress.XtraCharts.BarSeriesView = ChartControl1.Series(i).View
                If eZobrTrend.Checked Then


                    lSeriesView.Indicators.Clear()

                    ' Add a new regression line to series. 
                    Dim regressionLine As New RegressionLine("a")
                    regressionLine.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
                    lSeriesView.Indicators.Add(regressionLine)
                Else
                    lSeriesView.Indicators.Clear()
                End If
            End If
        Next

    End Sub

    Private Sub btnTlacGraf_Click(sender As Object, e As EventArgs) Handles btnTlacGraf.Click
        ' Each click builds a new printing system, so page settings from earlier previews are not
        ' reused.
        Dim lb As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem())

        lb.Component = ChartControl1
        ' Specify links options.
        lb.Landscape = True
        ' The 60-unit top margin leaves room for the 50-unit header band drawn in
        ' Link_CreateMarginalHeaderArea.
        lb.Margins = New System.Drawing.Printing.Margins(30, 30, 60, 30)

        ' Subscribe to the CreateMarginalHeaderArea event to specify
        ' the custom report header.
        AddHandler lb.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea

        'Show the report (the report preview is shown in the standalone window).
        lb.ShowPreview()
    End Sub

    ''' <summary>
    ''' Draws the current caption from lPopis as a bold, left-aligned header across the page width.
    ''' The caption is read when the page is built, so it matches the measure shown at that moment.
    ''' </summary>
    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim sPopis As String = lPopis.Text


        e.Graph.StringFormat = New BrickStringFormat(StringAlignment.Near)
        e.Graph.Font = New Font("Arial", 14, FontStyle.Bold)

        Dim r As New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)
        e.Graph.DrawString(sPopis, Color.Black, r, BorderSide.None)


    End Sub

    ''' <summary>
    ''' Prints the pivot grid itself, with none of the chart setup used for the chart printout.
    ''' </summary>
    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        Me.grZvarackyZaznamy.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Changing the device only reloads the data. The pivot layout is kept, and the select-all step
    ''' in Zobrazenie is not repeated.
    ''' </summary>
    Private Sub vpZariadenie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpZariadenie.SelectedIndexChanged
        LoadData()
    End Sub
End Class
