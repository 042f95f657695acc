''' <summary>
''' Builds the year's monthly output report from V_VykVyrMes_Dopl. When the report demands data, the
''' year's rows are read into V_VykVyrMes_DoplT of SQLDataDS, actual values after the chosen month
''' are blanked, and the report is pointed at that table. Detail_BeforePrint binds the detail cells
''' to that table's columns with number formats.
''' </summary>
Public Class R_VykonyTlacMes

  ' Mesačné výkony roka (V_VykVyrMes_Dopl), bez hodnôt skutočnosti po zvolenom mesiaci.
  ' The designer binds the cells to V_VykVyrMes_DoplT, the table filled here.
  Private Sub R_VykonyTlacMes_DataSourceDemanded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataSourceDemanded
    Dim Rok As Integer
    Dim Mesiac As Integer

    Try
      Rok = CInt(Parameters("Rok").Value)
      Mesiac = CInt(Parameters("Mesiac").Value)

      ' Fill adds rows to a table that already exists, so without this clear a second run would
      ' print the previous year's rows beside the new ones.
      If SQLDataDS.Tables.Contains("V_VykVyrMes_DoplT") Then SQLDataDS.Tables("V_VykVyrMes_DoplT").Clear()

      Using CnMs As New SqlClient.SqlConnection(My.Settings.ConnString)
        Dim DA As New SqlClient.SqlDataAdapter("SELECT  *  FROM V_VykVyrMes_Dopl  where 1=1 and Rok = @Rok", CnMs)
        DA.SelectCommand.Parameters.AddWithValue("@Rok", Rok)
        DA.Fill(SQLDataDS, "V_VykVyrMes_DoplT")
      End Using

      ' For example, Mesiac 3 selects months 4 to 12 and empties their actual hours, output and
      ' percentage, while plan and critical values stay. Mesiac 12 selects no rows.
      For Each dr As DataRow In SQLDataDS.Tables("V_VykVyrMes_DoplT").Select("Mesiac > " & Mesiac & " and Mesiac <= 12")
        dr("SkutHod") = DBNull.Value
        dr("SkutVyk") = DBNull.Value
        dr("PercVyk") = DBNull.Value
      Next

      Report.DataMember = "V_VykVyrMes_DoplT"

      ' The heading repeats both parameters, e.g. "rok: 2020 , mesiac: 3".
      XrLabel1.Text = "Výkony výroby mesačné, rok: " & Rok & " , mesiac: " & Mesiac

    Catch ex As Exception
      M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
    End Try

  End Sub

  Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
    Try
      rMesiac.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.Mesiac")
      ' n0 prints whole numbers with group separators. Only the percentage below uses n2, two
      ' decimals.
      rPlanHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.PlanHod", "{0:n0}")
      rSkutHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.SkutHod", "{0:n0}")
      rKritHod.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.KritHod", "{0:n0}")
      rPlanVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.PlanVyk", "{0:n0}")
      rSkutVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.SkutVyk", "{0:n0}")
      rKritVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.KritVyk", "{0:n0}")
      rPercVyk.DataBindings.Add("Text", SqlDataDS, "V_VykVyrMes_DoplT.PercVyk", "{0:n2}")
    Catch ex As Exception
      M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
    End Try
  End Sub

End Class
