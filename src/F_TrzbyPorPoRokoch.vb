Imports System.Data.SqlClient

Public Class F_TrzbyPorPoRokoch

    Public Property TypZobr As Integer

    ''' <summary>
    ''' On load the data is queried first, then the form's own caption is copied into the lPopis
    ''' label.
    ''' </summary>
    Private Sub F_Trzby_Load(sender As Object, e As EventArgs) Handles Me.Load
        filtruj()
        lPopis.Text = Me.Text
    End Sub
    Private Sub filtruj()
        Dim DataAdapter1 As SqlDataAdapter

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Each filter fragment starts with "and" so it can be appended after the "where 1=1"
            ' base. This keeps only rows with no storno date, selected Spol/RefAD pairs, Agenda
            ' 1–7 or 10–12, and VylucitZFa false.
            Dim WC_Agenda As String = ""
            Dim WC_Spol As String = ""
            Dim WC_DruhAgendy As String = ""
            Dim WC_VylucitZFa As String = ""

            WC_Agenda = " and DatStorn is null "
            WC_Spol = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"
            WC_DruhAgendy = " and ((Agenda >= 1 and Agenda <= 7) or (Agenda >= 10 and Agenda <= 12)) "
            WC_VylucitZFa = " and VylucitZFa = 'false' "

            ' The V_Fa table is emptied before Fill, so that pressing refresh replaces the
            ' previous result instead of adding rows to it.
            Me.SQLDataDS.V_Fa.Clear()
            Dim prikaz_sql As String =
                      "select * from V_Fa where 1=1 " _
                     & WC_Spol _
                     & WC_Spol _
                     & WC_Agenda _
                     & WC_DruhAgendy _
                     & WC_VylucitZFa

            ' The Using block disposes the connection even when Open or Fill throws; the Catch
            ' below then reports the error.
            Using pripojenie As New SqlClient.SqlConnection(My.Settings.ConnString)
                pripojenie.Open()
                DataAdapter1 = New SqlDataAdapter(prikaz_sql, pripojenie)
                DataAdapter1.Fill(Me.SQLDataDS, "V_Fa")
                pripojenie.Close()
            End Using

            Me.VFaBindingSource.DataSource = Me.SQLDataDS
            Me.VFaBindingSource.DataMember = "V_Fa"

            ' The selection rectangle starts at cell 0,0 and spans ColumnCount by RowCount, so
            ' every data cell of the pivot grid is selected after each load.
            Me.grTrzby.Cells.Selection = New Rectangle(0, 0, Me.grTrzby.Cells.ColumnCount, Me.grTrzby.Cells.RowCount)

            ' The last-update value comes from M_Rozne.hodn_z_tab_null, given the table
            ' T_CasAktualizacie, Fakt and the condition KodAkt = 0.
            Me.eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Fakt", "KodAkt = 0")

        Catch ex As Exception
            ' The error text starts with the failing method's name, followed by the full exception
            ' including its stack trace.
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString())
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_Rozne.ExportPivotXls(Me.grTrzby)
    End Sub

    Private Sub btnGrafToXls_Click(sender As Object, e As EventArgs) Handles btnGrafToXls.Click
        M_Rozne.ExportGrafXls(Me.ChartControl1)
    End Sub

    Private Sub eTypGrafu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eTypGrafu.SelectedIndexChanged
        ZmenTypGrafu()
    End Sub

    ''' <summary>
    ''' An eTypGrafu value of 1 gives bars, 2 gives lines, and any other value falls back to bars.
    ''' With zero series the loops do nothing.
    ''' </summary>
    Private Sub ZmenTypGrafu()
        Dim pocet As Integer = Me.ChartControl1.Series.Count
        If Me.eTypGrafu.EditValue = 1 Then
            For i As Integer = 0 To pocet - 1
                Me.ChartControl1.Series.Item(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            Next
        ElseIf Me.eTypGrafu.EditValue = 2 Then
            For i As Integer = 0 To pocet - 1
                Me.ChartControl1.Series.Item(i).ChangeView(DevExpress.XtraCharts.ViewType.Line)
            Next
        Else
            For i As Integer = 0 To pocet - 1
                Me.ChartControl1.Series.Item(i).ChangeView(DevExpress.XtraCharts.ViewType.Bar)
            Next
        End If
    End Sub
    Private Sub grTrzby_FieldValueDisplayText(sender As Object, e As DevExpress.XtraPivotGrid.PivotFieldDisplayTextEventArgs) Handles grTrzby.FieldValueDisplayText
        Try
            ' Only grand-total headers are renamed; other header texts stay as the pivot grid
            ' produced them.
            If e.ValueType = DevExpress.XtraPivotGrid.PivotGridValueType.GrandTotal Then
                e.DisplayText = "Spolu"
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString())
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    ''' <summary>
    ''' The chosen view type is applied again whenever the chart's bound data changes, so the series
    ''' present after a reload also get it.
    ''' </summary>
    Private Sub ChartControl1_BoundDataChanged(sender As Object, e As EventArgs) Handles ChartControl1.BoundDataChanged
        ZmenTypGrafu()
    End Sub

End Class
