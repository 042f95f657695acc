''' <summary>
''' Shows invoiced revenue from the V_Fa view in a pivot grid (grTrzby) with a chart
''' (ChartControl1), grouped by period, by customer or by agenda kind. The caller sets TypZobr
''' before the form loads; Load then picks the default date range and pivot layout and runs filtruj
''' once. filtruj rebuilds the SQL from the date editors plus fixed filters and refills
''' SQLDataDS.V_Fa, which feeds the pivot through VFaBindingSource. It runs again on any date edit,
''' on the refresh button and after the year-shift buttons. The chart's series view follows
''' eTypGrafu and is reapplied whenever the chart's bound data changes.
''' </summary>
Public Class F_TrzbySkutocnost
	Inherits DevExpress.XtraEditors.XtraForm

#Region "-----   VLASTNOSTI   -----"
	''' <summary>
	''' Read only in Load to choose the layout; values other than 1, 2 and 3 match no Case, so the
	''' dates and field layout stay as the designer set them.
	''' </summary>
	Private _TypZobr As Integer
	''' <summary>
	''' Must be set before the form is shown, because Load reads it once and nothing later reacts to
	''' a change.
	''' </summary>
	Public Property TypZobr As Integer
		Get
			Return _TypZobr
		End Get
		Set(value As Integer)
			_TypZobr = value
		End Set
	End Property
#End Region

#Region "-----   UDALOSTI   -----"
	''' <summary>
	''' The dates are set before the EditValueChanged handlers are attached, so these assignments do
	''' not trigger filtruj; the explicit call below is the single initial load. Cases 2 and 3 span
	''' four full years: for current year Y, from 1 January of Y-3 to 31 December of Y.
	''' </summary>
	Private Sub F_Trzby_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		' spracuj zobrazenie
		Select Case _TypZobr
			Case 1 ' default
				eOd.EditValue = New DateTime(Year(Today), 1, 1)
				eDo.EditValue = New DateTime(Year(Today), 12, 31)
				' podľa obdobi
				ZobrazPoObdobiach()
			Case 2 ' Obdobie od - do
				eOd.EditValue = New DateTime(Year(Today) - 3, 1, 1)
				eDo.EditValue = New DateTime(Year(Today), 12, 31)
				' podľa odberateľov
				ZobrazPoOdberateloch()
			Case 3 ' podľa Druhov tržby
				eOd.EditValue = New DateTime(Year(Today) - 3, 1, 1)
				eDo.EditValue = New DateTime(Year(Today), 12, 31)
				' podľa druhov
				ZobrazPoDruhoch()
		End Select
		filtruj()
		' zmen nastavenia datumov
		AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
		AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
	End Sub

	''' <summary>
	''' Attached and detached at runtime (Load and the year buttons) rather than through Handles, so
	''' reloads can be suppressed while both dates change.
	''' </summary>
	Private Sub datum_EditValueChanged(sender As System.Object, e As System.EventArgs)
		filtruj()
	End Sub

	Private Sub filtruj()
		Try
			Cursor = Cursors.WaitCursor
			Dim TU As String = ""
			Dim Spol As String = ""
			Dim Agenda As String = ""
			Dim VylucitZFa As String = ""
			' test zadania dátumov
			If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
				Return
			End If
			' Both dates set (or both empty) reach here; an inverted range only shows a message
			' and keeps the old data.
			If eOd.DateTime > eDo.DateTime Then
				MsgBox("Dátum OD je > ako Dátum DO.")
				Return
			End If
			' vyber
			Dim VybD As String
			' The check above guarantees both dates are empty or both set; empty means no date
			' condition, so every date is loaded.
			If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
				VybD = " "
			Else
				' Builds unpadded 'year/month/day' literals through late-bound EditValue members,
				' e.g. '2021/1/1'; both bounds are inclusive on DatZdPln.
				Dim DatumOd As String = "'" & eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day & "'"
				Dim DatumDo As String = "'" & eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day & "'"
				VybD = " and DatZdPln >= " & DatumOd & " and DatZdPln <= " & DatumDo
			End If
			' vyloucim stornované faktúry
			TU = " and DatStorn is null "
			' Only Spol 1 and 2 can pass; each company also excludes its own RefAD values.
			Spol = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"
			' zadáme filter na Agendy
			Agenda = " and ((Agenda >= 1 and Agenda <= 7) or (Agenda >= 10 and Agenda <= 12)) " '8.11.2008
			' vyber
			VylucitZFa = " and VylucitZFa = 'false' "

			' Cleared first so the table holds only the rows of this query, not rows from earlier
			' reloads.
			Me.SQLDataDS.V_Fa.Clear()
			' "where 1=1" lets every appended fragment begin with " and" whether or not the date
			' condition is empty.
			Dim x As String = "select * from V_Fa where 1=1 " & VybD & Spol & Spol & TU & Agenda & VylucitZFa
			Using conn = New SqlClient.SqlConnection(My.Settings.ConnString)
				conn.Open()
				Dim ad As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(x, conn)
				ad.Fill(Me.SQLDataDS, "V_Fa")
				conn.Close()
			End Using
			VFaBindingSource.DataSource = Me.SQLDataDS
			VFaBindingSource.DataMember = "V_Fa"
			grTrzby.Cells.Selection = New Rectangle(0, 0, grTrzby.Cells.ColumnCount, grTrzby.Cells.RowCount)

			' zobraz max. datum z registračného súboru
			eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Fakt", "KodAkt = 0")

		Catch ex As Exception
			' The report carries the method name and the full exception text; the Finally block
			' also restores the cursor after the early Returns above.
			zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
		Finally
			Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub btnExportXls_Click(sender As System.Object, e As System.EventArgs) Handles btnExportXls.Click
		ExportPivotXls(grTrzby)
	End Sub

	Private Sub btnGrafToXls_Click(sender As System.Object, e As System.EventArgs) Handles btnGrafToXls.Click
		ExportGrafXls(ChartControl1)
	End Sub

	''' <summary>
	''' Moving every field to the filter area first leaves only the fields set below in rows,
	''' columns and data. fieldSpolSkratka ends in the filter area because its last assignment wins,
	''' so columns are years only. Rows are firms ordered by descending SpoluBezDPH sum.
	''' </summary>
	Private Sub ZobrazPoOdberateloch()
		Try
			For Each col In grTrzby.Fields
				col.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
			Next
			fieldFirma.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
			fieldDatumRok.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldFirma.SortBySummaryInfo.Field = fieldSpoluBezDPH
			fieldFirma.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending

			' The period selector is hidden because its handler would rebuild a period layout over
			' this one.
			eVybObdobia.Visible = False
			fieldCisloZak.Visible = False
			fieldDatumRokQ.Visible = False
			fieldDatumRokTyzd.Visible = False
			fieldSpoluDph.Visible = False
			fieldDatumRokMes.Visible = False
			fieldFirma.Width = 300
			fieldFirma.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.False


			lPopis.Text = Me.Text
			grTrzby.Cells.Selection = New Rectangle(0, 0, grTrzby.Cells.ColumnCount, grTrzby.Cells.RowCount)
		Catch ex As Exception
			zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
		End Try
	End Sub

	''' <summary>
	''' Same pattern as the customer layout, with rows by DruhAgendy ordered by descending
	''' SpoluBezDPH sum and columns by year.
	''' </summary>
	Private Sub ZobrazPoDruhoch()
		Try
			For Each col In grTrzby.Fields
				col.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
			Next
			fieldDruhAgendy.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
			fieldDatumRok.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldDruhAgendy.SortBySummaryInfo.Field = fieldSpoluBezDPH
			fieldDruhAgendy.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Descending

			eVybObdobia.Visible = False
			fieldCisloZak.Visible = False
			fieldDatumRokQ.Visible = False
			fieldDatumRokTyzd.Visible = False
			fieldSpoluDph.Visible = False
			fieldDatumRokMes.Visible = False
			fieldDruhAgendy.Width = 300
			fieldDruhAgendy.Options.AllowDrag = DevExpress.Utils.DefaultBoolean.False

			lPopis.Text = Me.Text
			grTrzby.Cells.Selection = New Rectangle(0, 0, grTrzby.Cells.ColumnCount, grTrzby.Cells.RowCount)
		Catch ex As Exception
			zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
		End Try
	End Sub

	''' <summary>
	''' Rows are months in ascending order and columns are SpolSkratka; the period selector is shown
	''' so the row grouping can be switched.
	''' </summary>
	Private Sub ZobrazPoObdobiach()
		Try
			For Each col In grTrzby.Fields
				col.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
			Next
			fieldDatumRokMes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
			fieldDatumRokMes.SortOrder = DevExpress.XtraPivotGrid.PivotSortOrder.Ascending

			eVybObdobia.Visible = True

			lPopis.Text = Me.Text
			grTrzby.Cells.Selection = New Rectangle(0, 0, grTrzby.Cells.ColumnCount, grTrzby.Cells.RowCount)
		Catch ex As Exception
			zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
		End Try
	End Sub

	Private Sub eTypGrafu_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles eTypGrafu.SelectedIndexChanged
		ZmenTypGrafu()
	End Sub

	''' <summary>
	''' Value 1 gives bars, 2 gives lines, and any other value also gives bars.
	''' </summary>
	Private Sub ZmenTypGrafu()
		Dim PocSer As Integer = ChartControl1.Series.Count
		If eTypGrafu.EditValue = 1 Then
			For i = 0 To PocSer - 1
				ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
			Next
		Else
			If eTypGrafu.EditValue = 2 Then
				For i = 0 To PocSer - 1
					ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Line)
				Next
			Else
				For i = 0 To PocSer - 1
					ChartControl1.Series(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
				Next
			End If
		End If
	End Sub

	''' <summary>
	''' Renames the grand-total headers to "Spolu".
	''' </summary>
	Private Sub grTrzby_FieldValueDisplayText(sender As System.Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles grTrzby.FieldValueDisplayText
		Try
			If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
				e.DisplayText = "Spolu"
			End If
		Catch ex As Exception
			zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
		Finally
			Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub BT_obnovit_Click(sender As System.Object, e As System.EventArgs) Handles BT_obnovit.Click
		filtruj()
	End Sub

	''' <summary>
	''' Reapplying here gives series produced by a new data binding the view selected in eTypGrafu.
	''' </summary>
	Private Sub ChartControl1_BoundDataChanged(sender As System.Object, e As System.EventArgs) Handles ChartControl1.BoundDataChanged
		ZmenTypGrafu()
	End Sub
#End Region

#Region "-----   SUBOROVE PREDPISY   -----"
	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Regroups rows by week (1), month (2), quarter (3) or year (4) without reloading data; any
	''' other value leaves every field in the filter area.
	''' </summary>
	Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles eVybObdobia.SelectedIndexChanged
		Dim col
		For Each col In grTrzby.Fields
			col.area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
		Next
		If sender.editvalue = 1 Then ' po týždňoch
			fieldDatumRokTyzd.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
		End If
		If sender.editvalue = 2 Then ' po mesiacoch
			fieldDatumRokMes.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
		End If
		If sender.editvalue = 3 Then ' po Q
			fieldDatumRokQ.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
		End If
		If sender.editvalue = 4 Then ' po rokoch
			fieldDatumRok.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
			fieldSpolSkratka.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
			fieldSpoluBezDPH.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
		End If
		grTrzby.Cells.Selection = New Rectangle(0, 0, grTrzby.Cells.ColumnCount, grTrzby.Cells.RowCount)
	End Sub

	''' <summary>
	''' Detaching the handlers keeps each assignment from reloading on its own and avoids a false
	''' inverted range: with 1 Jan Y to 31 Dec Y, moving OD first gives 1 Jan Y+1, later than DO,
	''' and filtruj would show the message.
	''' </summary>
	Private Sub btnRokHore_Click(sender As System.Object, e As System.EventArgs) Handles btnRokHore.Click
		' zmen nastavenia datumov
		RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
		RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
		eOd.DateTime = eOd.DateTime.AddYears(+1)
		eDo.DateTime = eDo.DateTime.AddYears(+1)
		filtruj()
		AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
		AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
	End Sub

	Private Sub btnRokDole_Click(sender As System.Object, e As System.EventArgs) Handles btnRokDole.Click
		' zmen nastavenia datumov
		RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
		RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
		' An empty date stays empty; if only one is set, filtruj then returns without reloading.
		If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
		If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
		filtruj()
		AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
		AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
	End Sub
#End Region

End Class
