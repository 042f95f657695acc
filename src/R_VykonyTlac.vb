Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class R_VykonyTlac
    Public Property rok As Integer
    Public Property mesiac As Integer
    Public Property PercVyk As Decimal

    ''' <summary>
    ''' Before printing, the gauge shows PercVyk and both subreports get the same year and month, so
    ''' they match the chart data that filtruj1 loads.
    ''' </summary>
    Private Sub R_VykonyTlac_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ArcScaleComponent1.Value = PercVyk
        r1.ReportSource.Parameters("Rok").Value = _rok
        r1.ReportSource.Parameters("Mesiac").Value = _mesiac
        r2.ReportSource.Parameters("Rok").Value = _rok
        r2.ReportSource.Parameters("Mesiac").Value = _mesiac

        filtruj1()
    End Sub

    Private Sub filtruj1()
        Try
            Dim filter As String
            filter = ""

            ' The year condition is added only when M_Rozne.prazdna says the year is not empty;
            ' otherwise rows for every year are loaded.
            If Not M_Rozne.prazdna(_rok) Then filter = " and Rok = " & _rok
            Dim strSQL As String

            strSQL = "SELECT  * "
            strSQL = strSQL & " FROM V_VykVyrMes_Dopl "
            strSQL = strSQL & " where 1=1 " & filter

            ' The table is cleared first because Fill adds rows to an existing table, and filtruj1
            ' runs from both BeforePrint and DataSourceDemanded.
            If SqlDataDS.Tables.Contains("V_VykVyrMes_DoplT") Then
                SqlDataDS.Tables("V_VykVyrMes_DoplT").Clear()
            End If
            Using conn As New SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim adapter As New SqlDataAdapter(strSQL, conn)

                adapter.Fill(SqlDataDS, "V_VykVyrMes_DoplT")
                conn.Close()
            End Using

            ' Months after the chosen one lose their actual values: with mesiac = 5, the rows for
            ' months 6 to 12 get SkutHod, SkutVyk and PercVyk set to null, so the chart plots
            ' actual values only through month 5.
            Dim vyb As DataRow() = SqlDataDS.Tables("V_VykVyrMes_DoplT").Select("Mesiac > " & _mesiac & " and Mesiac <= 12")
            For Each rf As DataRow In vyb
                rf("SkutHod") = DBNull.Value
                rf("SkutVyk") = DBNull.Value
                rf("PercVyk") = DBNull.Value
            Next

            BindingSource1.DataMember = "V_VykVyrMes_DoplT"
            ChartControl1.DataSource = BindingSource1

            XrLabel1.Text = "Graf mesačných výkonov, rok : " & _rok & " , mesiac : " & _mesiac
            XrLabel2.Text = "Perc. plnenie plánu výkonov, rok : " & _rok & " , mesiac : " & _mesiac
            XrLabel3.Text = FormatNumber(_PercVyk, 2).ToString & " %"
            XrLabel4.Text = "Čas aktualizácie údajov: " & M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Kalk", "KodAkt = 0")

        Catch ex As Exception
            ' Errors are shown with the method's name rather than rethrown.
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the data when the report asks for its data source, not only before printing.
    ''' </summary>
    Private Sub R_VykonyTlac_DataSourceDemanded(sender As Object, e As EventArgs) Handles Me.DataSourceDemanded
        filtruj1()
    End Sub

End Class
