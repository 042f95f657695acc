' Shared helpers for the forms: modal error reporting, Excel export of DevExpress charts and pivot
' grids, and single-value reads and deletes against the SQL Server database named by
' My.Settings.ConnString. It also covers the server clock, a year drop-down and a "BeziImport"
' flag row that records whether an import is running. Each database helper opens its own
' connection per call. Each method that catches exceptions hands the text to zobr_chybu and
' returns a fallback (Nothing, an empty string or True) instead of rethrowing, so callers must
' test results. The flag is read with KontrBeziImport, set with ZapisBeziImport and reset with
' VymazBeziImport, all on the T_Cis_Ini row whose KodCisIni is 0.
Imports DevExpress.XtraEditors
Module M_Rozne

    ''' <summary>
    ''' Shows the message in the modal F_InfoOkno form under a fixed caption. If the form cannot be
    ''' created or shown, the message plus the secondary exception goes to the Trace listeners
    ''' instead.
    ''' </summary>
    Public Sub zobr_chybu(ByVal chyba As String)
        Try
            Dim f As New F_InfoOkno

            f.InfoText = chyba
            f.labPopis.Text = "V programe sa vyskytla chyba:"
            f.ShowDialog()
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine(chyba + vbNewLine + vbNewLine + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a target .xlsx file, exports the chart there and opens it with the program
    ''' associated with the extension; cancelling the dialog exports nothing.
    ''' </summary>
    Public Sub ExportGrafXls(ByVal g As DevExpress.XtraCharts.ChartControl)
        Dim dlg As New SaveFileDialog, cesta As String, NazSub As String
        cesta = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)

        ' The start folder and the .xlsx filter are set only when the Documents path resolves to
        ' an existing folder; otherwise the dialog opens with its defaults and no filter.
        If Not prazdna(cesta) AndAlso System.IO.Directory.Exists(cesta) Then
            dlg.InitialDirectory = cesta
            dlg.Filter = "Excel súbory|*.xlsx"
        End If

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            NazSub = dlg.FileName
        Else
            Exit Sub
        End If

        g.ExportToXlsx(NazSub)
        ' Process.Start on a file path launches the associated application; any exception from the
        ' export or the launch is not caught here and reaches the caller.
        Process.Start(NazSub)

    End Sub

    ''' <summary>
    ''' Same flow as ExportGrafXls, applied to a pivot grid.
    ''' </summary>
    Public Sub ExportPivotXls(ByVal p As DevExpress.XtraPivotGrid.PivotGridControl)
        Dim dlg As New SaveFileDialog, cesta As String, NazSub As String
        cesta = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)

        If Not prazdna(cesta) AndAlso System.IO.Directory.Exists(cesta) Then
            dlg.InitialDirectory = cesta
            dlg.Filter = "Excel súbory|*.xlsx"
        End If

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            NazSub = dlg.FileName
        Else
            Exit Sub
        End If

        p.ExportToXlsx(NazSub)
        Process.Start(NazSub)
    End Sub

    ''' <summary>
    ''' Treats Nothing, DBNull and any value whose string form is empty or whitespace as empty; " "
    ''' gives True, while 0 gives False because it converts to "0".
    ''' </summary>
    Public Function prazdna(ByVal hodn As Object) As Boolean
        Try
            If IsDBNull(hodn) Or hodn Is Nothing Then Return True
            ' The Object argument is converted to String by late binding; a value that cannot be
            ' converted throws, is reported, and counts as empty.
            If String.IsNullOrWhiteSpace(hodn) Then Return True
            Return False
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Returns column pole from the first row of "select pole from tab where w", where w is
    ''' condition text without the WHERE keyword; all three arguments are pasted into the SQL as
    ''' given.
    ''' </summary>
    Public Function hodn_z_tab(ByVal tab As String, ByVal pole As String, ByVal w As String) As Object
        Try
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim cmdselect As New SqlClient.SqlCommand("select " & pole & " from " & tab & " where " & w, con)
                Dim readerselect As SqlClient.SqlDataReader = cmdselect.ExecuteReader()

                If readerselect.HasRows Then
                    readerselect.Read()
                    ' The column is fetched by the name pole, so pole must match a column name in
                    ' the result set; a NULL column comes back as DBNull, not Nothing.
                    Return readerselect(pole)
                Else
                    ' No matching row and a failed query both give Nothing, so callers cannot tell
                    ' them apart; prazdna treats both, and DBNull, as empty.
                    Return Nothing
                End If
            End Using

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            Return Nothing
        Finally
            ' Runs after every call, success or failure, emptying all connection pools so the next
            ' call opens a new physical connection.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function

    ''' <summary>
    ''' Builds and reads the query exactly as hodn_z_tab does, with the same DBNull and Nothing
    ''' results.
    ''' </summary>
    Public Function hodn_z_tab_null(ByVal tab As String, ByVal pole As String, ByVal w As String) As Object
        Try
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim cmdselect As New SqlClient.SqlCommand("select " & pole & " from " & tab & " where " & w, con)
                Dim readerselect As SqlClient.SqlDataReader = cmdselect.ExecuteReader()

                If readerselect.HasRows Then
                    readerselect.Read()
                    Return readerselect(pole)
                Else
                    Return Nothing
                End If
            End Using

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            Return Nothing
        Finally
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function
    ''' <summary>
    ''' Deletes every row of tab matching w. The result is an Object: the number of rows removed, 0
    ''' when ZobrOtazku is set and the user answers No (nothing is deleted then), or Nothing after a
    ''' reported error.
    ''' </summary>
    Public Function DeleteZazn(ByVal tab As String, ByVal w As String, Optional ByVal ZobrOtazku As Boolean = False)
        Try
            If ZobrOtazku = True Then
                If XtraMessageBox.Show("Chcete zmazať záznam? Akcia je nevratná.",
                                "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    Return 0
                End If
            End If
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim cmdselect As New SqlClient.SqlCommand("delete  from " & tab & " where " & w, con)
                Return cmdselect.ExecuteNonQuery
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                      ex.ToString)
            Return Nothing
        Finally
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function

    Public Function datetime_server() As DateTime
        Dim con = New SqlClient.SqlConnection(My.Settings.ConnString)

        Dim cmd = New SqlClient.SqlCommand("akt_cas", con)
        Try
            con.Open()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Clear()
            cmd.Parameters.Add("@akt_cas", SqlDbType.DateTime)
            cmd.Parameters("@akt_cas").Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()

            con.Close()

            ' The output value is read after execution; a NULL output makes CDate throw and lands
            ' in the Catch.
            Return CDate(cmd.Parameters("@akt_cas").Value)

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            ' Nothing converted to DateTime is DateTime.MinValue, so on error callers receive year
            ' 1 rather than an exception.
            Return Nothing
        Finally
            con.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Fills ecRok with years as strings, newest first, from next year down to 2012. For a server
    ''' year of 2014 the items are 2015, 2014, 2013 and 2012, and the preselected value is 2014.
    ''' </summary>
    Public Sub RokyRoletka(ByVal ecRok As DevExpress.XtraEditors.ComboBoxEdit, ByVal VypEditor As Boolean, Optional NastPocRok As Boolean = True)
        Dim pomRok As Integer, pomRok2 As Integer
        Try

            pomRok = datetime_server.Year

            pomRok2 = pomRok + 1
            ' Items are appended to what the list already holds, so each call adds another full
            ' run; if the server time failed (year 1), the loop never runs and the preselected
            ' value is "1".
            Do While pomRok2 >= 2012
                ecRok.Properties.Items.Add(pomRok2.ToString)
                pomRok2 += -1
            Loop


            If NastPocRok Then ecRok.EditValue = pomRok.ToString 'nastavi Rok na aktualny rok
            ecRok.Properties.AllowMouseWheel = False

            ' VypEditor True limits the editor to picking from the list, and False allows typing;
            ' the cast relies on the combo box properties deriving from RepositoryItemButtonEdit.
            If VypEditor Then
                CType(ecRok.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle =
                            DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            Else : CType(ecRok.Properties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).TextEditStyle =
                            DevExpress.XtraEditors.Controls.TextEditStyles.Standard
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a one-row DataTable (Bezi, Kto, Kedy, PC) describing the import flag, or Nothing
    ''' after an error.
    ''' </summary>
    Public Function KontrBeziImport() As DataTable
        Try
            Dim dt As New DataTable
            dt.Columns.Add("Bezi", GetType(Boolean))
            dt.Columns.Add("Kto", GetType(Integer))
            dt.Columns.Add("Kedy", GetType(DateTime))
            dt.Columns.Add("PC", GetType(String))

            Dim ex As Boolean = False, Kedy As Object = Nothing, Kto As Object = Nothing, PC As Object = Nothing
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim cmdselect As New SqlClient.SqlCommand("select * from T_Cis_Ini where KodCisIni = 0", con)
                Dim readerSelect As SqlClient.SqlDataReader = cmdselect.ExecuteReader()
                ' Without the KodCisIni = 0 row the table still gets a row, with Bezi False and
                ' the other fields empty.
                If readerSelect.HasRows Then
                    readerSelect.Read()
                    ' A NULL BeziImport cannot be assigned to the Boolean, so it throws and the
                    ' function returns Nothing.
                    ex = readerSelect("BeziImport")
                    Kto = readerSelect("KtoImport")
                    Kedy = readerSelect("KedyImport")
                    PC = readerSelect("PCImport")
                End If
                con.Close()
            End Using

            dt.Rows.Add(ex, Kto, Kedy, PC)

            Return dt

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString & vbNewLine & vbNewLine)
            Return Nothing
        Finally
            SqlClient.SqlConnection.ClearAllPools()
            mem.FlushMemory()
        End Try
    End Function

    ''' <summary>
    ''' Writes the flag, user, time and computer into the KodCisIni = 0 row as parameters, so
    ''' DBNull.Value stores NULL; if that row is missing, nothing is updated and no error is raised.
    ''' </summary>
    Public Sub ZapisBeziImport(ByVal BeziImportFD As Boolean, ByVal Kto As Object,
                                       ByVal Kedy As Object, ByVal Pc As Object)
        Try
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim sql As String =
                    "update T_Cis_Ini set BeziImport = @BeziImport," &
                                               "KtoImport = @KtoImport," &
                                               "KedyImport = @KedyImport," &
                                               "PCImport = @PCImport " &
                                           "where KodCisIni = 0  "
                Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, con)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@BeziImport", BeziImportFD)
                cmd.Parameters.AddWithValue("@KtoImport", Kto)
                cmd.Parameters.AddWithValue("@KedyImport", Kedy)
                cmd.Parameters.AddWithValue("@PCImport", Pc)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString & vbNewLine & vbNewLine)
        Finally
            SqlClient.SqlConnection.ClearAllPools()
            mem.FlushMemory()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the flag row to not running, with NULL user, time and computer.
    ''' </summary>
    Public Sub VymazBeziImport()
        Try
            Using con = New SqlClient.SqlConnection(My.Settings.ConnString)
                con.Open()
                Dim sql As String =
                    "update T_Cis_Ini set BeziImport = @BeziImport," &
                                               "KtoImport = @KtoImport," &
                                               "KedyImport = @KedyImport," &
                                               "PCImport = @PCImport " &
                                           "where KodCisIni = 0  "

                Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, con)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.AddWithValue("@BeziImport", False)
                cmd.Parameters.AddWithValue("@KtoImport", DBNull.Value)
                cmd.Parameters.AddWithValue("@KedyImport", DBNull.Value)
                cmd.Parameters.AddWithValue("@PCImport", DBNull.Value)

                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString & vbNewLine & vbNewLine)
        Finally
            SqlClient.SqlConnection.ClearAllPools()
            mem.FlushMemory()
        End Try
    End Sub

    ''' <summary>
    ''' Maps 1 to "Alfa" and 2 to "Beta"; any other number gives an empty string.
    ''' </summary>
    Function SpolText(ByVal Spol As Integer) As String

        If Spol = 1 Then
            Return "Alfa"
        ElseIf Spol = 2 Then
            Return "Beta"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Looks up PripRetazec for year r and Spol, falling back one year only. With r 2015 and Spol 1
    ''' it tries "Rok = 2015 and Spol = 1", then "Rok = 2014 and Spol = 1", and returns "" if both
    ''' are empty.
    ''' </summary>
    Function GetPripRetPohoda(ByVal Spol As Integer, ByVal r As Integer) As String
        Dim p As Object
        Try

            p = hodn_z_tab("T_Cis_PripRet", "PripRetazec", "Rok = " & r & " and Spol = " & Spol)

            ' A failed lookup is reported by hodn_z_tab and returns Nothing, which prazdna treats
            ' as empty, so an error also triggers the fallback.
            If prazdna(p) Then p = hodn_z_tab("T_Cis_PripRet", "PripRetazec", "Rok = " & r - 1 & " and Spol = " & Spol) Else Return p
            If prazdna(p) Then Return "" Else Return p

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            Return ""
        End Try
    End Function

    Function GetPripRetPohodaAkt(ByVal Spol As Integer) As String
        Dim p As Object
        Try

            ' SQL Server converts the string 'True' to bit 1, so this matches rows whose Aktual is
            ' 1; if several match, the first row read is returned.
            p = hodn_z_tab("T_Cis_PripRet", "PripRetazec", "Aktual = 'True' and Spol = " & Spol)

            If Not prazdna(p) Then Return p Else Return ""

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbNewLine + vbNewLine +
                       ex.ToString)
            Return ""
        End Try
    End Function

    Function FirstDayOfMonth(ByVal sourceDate As DateTime) As DateTime
        ' Keeps year and month and drops day and time, giving midnight on the 1st.
        FirstDayOfMonth = New DateTime(sourceDate.Year, sourceDate.Month, 1)
    End Function

    Function LastDayOfMonth(ByVal sourceDate As DateTime) As DateTime
        ' Goes to the 1st, adds a month and steps back a day, which covers month lengths and leap
        ' years: any February day in a leap year gives the 29th, at midnight.
        LastDayOfMonth = New DateTime(sourceDate.Year, sourceDate.Month, 1).AddMonths(1).AddDays(-1)
    End Function

End Module
