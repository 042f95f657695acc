' Loads order rows from the V_Objednavky view into a dataset, binds them to the pivot grid grObj
' and feeds ChartControl1 from that grid. filtruj runs on form load and on the refresh button; it
' refills the data, shows the last-update time and selects every grid cell. ZmenTypGrafu reapplies
' the chosen bar or line view to all series whenever the chart type changes or the chart's bound
' data changes.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraCharts

Public Class F_ObjPorRokov
    Private _TypZobr As Integer
    Public Property TypZobr() As Integer
        Get
            Return _TypZobr
        End Get
        Set(ByVal value As Integer)
            _TypZobr = value
        End Set
    End Property

    Private Sub F_DosleObjPoObd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        filtruj()
        lPopis.Text = "Objednávky, porovnanie po rokoch"
    End Sub

    Private Sub ZmenTypGrafu()
        ' The grid is rebound before the series are counted, so the loops below see the series
        ' produced by the current binding.
        ChartControl1.DataSource = grObj 'aj cez data source
        Dim Pocet As Integer = ChartControl1.Series.Count 'poèet sérií v grafe
        ' A value of 1 gives bars and 2 gives lines; any other value, including no selection,
        ' falls back to bars.
        If eTypGrafu.EditValue = 1 Then 'stlpcovy graf
            For i As Integer = 0 To Pocet - 1
                ChartControl1.Series.Item(i).ChangeView(ViewType.Bar)
            Next
        ElseIf eTypGrafu.EditValue = 2 Then 'ciarovy graf
            For i As Integer = 0 To Pocet - 1
                ChartControl1.Series.Item(i).ChangeView(ViewType.Line)
            Next
        Else
            For i As Integer = 0 To Pocet - 1
                ChartControl1.Series.Item(i).ChangeView(ViewType.Bar)
            Next
        End If
    End Sub

    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)
        filtruj()
    End Sub


    Private Sub filtruj()
        Try
            Cursor = Cursors.WaitCursor
            Dim da As SqlDataAdapter
            Dim strSamoZobrazit As String = "" 'stotozni, neuhrad, uhrad...
            Dim strStorno As String = ""    'strnoo, neni, vsetky
            Dim strSpol As String = ""

            ' Only rows with RelTPObj = 1 and no cancellation date are kept, plus the Spol/RefAD
            ' exclusions below.
            strSamoZobrazit = " and (RelTPObj =1 )"
            strStorno = " and DatStorn is null"
            strSpol = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"

            ' The table is emptied first so that a refresh replaces the earlier rows instead of
            ' adding to them.
            Me.SQLDataDS.V_Objednavky.Clear()

            Dim strSQLS = "select * from V_Objednavky where 1=1 " & strSamoZobrazit & strSpol & strSpol & strStorno
            Using SQLconn As New SqlConnection(My.Settings.ConnString)
                SQLconn.Open()
                da = New SqlDataAdapter(strSQLS, SQLconn)

                da.Fill(Me.SQLDataDS, "V_Objednavky")
                SQLconn.Close()
            End Using
            VObjednavkyBindingSource.DataSource = Me.SQLDataDS
            VObjednavkyBindingSource.DataMember = "V_Objednavky"
            Me.eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Obj", "KodAkt = 0")
            ' The rectangle starts at cell 0,0 and spans the full column and row counts, so the
            ' whole grid is selected.
            Me.grObj.Cells.Selection = New Rectangle(0, 0, Me.grObj.Cells.ColumnCount, Me.grObj.Cells.RowCount)
        Catch ex As Exception
            ' The error text includes the method name; Finally still restores the cursor.
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_Rozne.ExportPivotXls(grObj)
    End Sub


    Private Sub btnGrafToXls_Click(sender As Object, e As EventArgs) Handles btnGrafToXls.Click
        M_Rozne.ExportGrafXls(ChartControl1)
    End Sub

    Private Sub eTypGrafu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eTypGrafu.SelectedIndexChanged
        ZmenTypGrafu()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    ''' <summary>
    ''' The series are rebuilt after a data change, so the selected view type must be applied again.
    ''' </summary>
    Private Sub ChartControl1_BoundDataChanged(sender As Object, e As EventArgs) Handles ChartControl1.BoundDataChanged
        ZmenTypGrafu()
    End Sub
End Class
