' Fills a report with one year's cumulative monthly plan and actual figures, hiding the actuals
' for months after the chosen one. When the report demands data, the Rok and Mesiac parameters
' pick the year. That year's rows are loaded into the data set table V_VykVyrMes_Kumul_DoplT,
' later months are blanked and the heading is set. Before each detail band prints, its labels are
' bound to that table's columns.
Imports VB = Microsoft.VisualBasic


Public Class R_VykonyTlacMesKum

  'prepinanie DS na povodne data, bez uprav
  Private Sub R_VykonyTlacMes_DataSourceDemanded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataSourceDemanded
    Dim ar As DataRow()
    Dim Rok As Integer
    Dim Mesiac As Integer
    Dim SqlStr As String
    Dim CnMs As SqlClient.SqlConnection
    Dim DA As SqlClient.SqlDataAdapter


    Try

      Rok = CInt(Parameters("Rok").Value)
      Mesiac = CInt(Parameters("Mesiac").Value)


      SqlStr = "SELECT  * "
      SqlStr = SqlStr & " FROM V_VykVyrMes_Kumul_Dopl "

      ' Only the year is filtered here, so every month is fetched and later months still print
      ' their plan and critical values after their actuals are blanked below.
      SqlStr = SqlStr & " where 1=1 and Rok = @Rok"


      ' Emptying the table first keeps rows from an earlier run out of the new fill.
      If SQLDataDS.Tables.Contains("V_VykVyrMes_Kumul_DoplT") Then SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Clear()

      CnMs = New SqlClient.SqlConnection(My.Settings.ConnString)

      Try
        CnMs.Open()
        DA = New SqlClient.SqlDataAdapter(SqlStr, CnMs)
        DA.SelectCommand.Parameters.AddWithValue("@Rok", Rok)
        DA.Fill(SQLDataDS, "V_VykVyrMes_Kumul_DoplT")
        CnMs.Close()


      Finally
        If CnMs IsNot Nothing Then CnMs.Dispose()
      End Try

      ' *********** vymazem, ked su mesiace > ako aktualny

      ar = SQLDataDS.Tables("V_VykVyrMes_Kumul_DoplT").Select("Mesiac > " & Mesiac & " and Mesiac <= 12")

      ' With Mesiac = 5, rows for months 6 to 12 lose their actual hours, actual output and
      ' percentage, while with Mesiac = 12 nothing is blanked.
      For Each dr As DataRow In ar
        dr("SkutHod") = DBNull.Value
        dr("SkutVyk") = DBNull.Value
        dr("PercVyk") = DBNull.Value
      Next

      Report.DataMember = "V_VykVyrMes_Kumul_DoplT"

      XrLabel1.Text = "Výkony výroby mesačné kumulatív, rok: " & Rok & " , mesiac: " & Mesiac

    Catch ex As Exception
      M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
    End Try

  End Sub


  Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    Try

      Report.DataMember = "V_VykVyrMes_Kumul_DoplT"

      rMesiac.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.mesiac")
      ' The n0 format prints whole numbers with group separators, and the percentage below uses
      ' two decimals.
      rPlanHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.PlanHod", "{0:n0}")
      rSkutHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.SkutHod", "{0:n0}")
      rKritHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.KritHod", "{0:n0}")
      rPlanVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.PlanVyk", "{0:n0}")
      rSkutVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.SkutVyk", "{0:n0}")
      rKritVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.KritVyk", "{0:n0}")
      rPercVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_Kumul_DoplT.PercVyk", "{0:n2}")

    Catch ex As Exception
      M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
    End Try
  End Sub


End Class
