' Imports measurement records (start time, duration, current, voltage, energy) from the first
' sheet of a user-chosen Excel workbook into T_ZvarackyZaznamy and shows them in a grid. A button
' click runs the loader. The loader takes the next import number from the database, then scans the
' sheet rows through Excel Interop. Each matching row is inserted over its own connection and also
' copied into a form-level DataTable, which is bound to GridControl1 once the scan ends. Excel is
' closed in a Finally block whatever happens.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class F_DatovaZostava_Nahratie
    ''' <summary>
    ''' Rebuilt on every call, so the grid only ever shows rows from the latest import.
    ''' </summary>
    Dim dataTableZvaracky As DataTable
    ''' <summary>
    ''' Every row inserted in one run shares a single CisloImportu. Rows are inserted one by one
    ''' without a transaction, so rows stored before a later failure stay in the table.
    ''' </summary>
    Sub NahrajZvarackyDoGriduZXLS()
        Dim CisloImportu As Object
        dataTableZvaracky = New DataTable
        dataTableZvaracky.Columns.Add("StartovaciCas", GetType(DateTime))
        dataTableZvaracky.Columns.Add("CasZvarania", GetType(Decimal))


        ' Rows.Add later passes four values, so the last three columns stay empty in the grid.
        dataTableZvaracky.Columns.Add("RealnyPrud", GetType(Decimal))
        dataTableZvaracky.Columns.Add("RealneNapatie", GetType(Decimal))
        dataTableZvaracky.Columns.Add("RealnaRychlostPosuvu", GetType(Decimal))
        dataTableZvaracky.Columns.Add("RealnyVykon", GetType(Decimal))
        dataTableZvaracky.Columns.Add("RealnaEnergia", GetType(Decimal))
        Dim openFileDialog As New OpenFileDialog()

        ' Nastavte filtr pro výběr pouze Excel souborů
        openFileDialog.Filter = "Excel súbory|*.xls;*.xlsx|Všetky súbory|*.*"
        openFileDialog.Title = "Vyberte súbor Excel"

        ' On Cancel nothing is read or inserted, and the grid keeps its previous data source.
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim filePath As String = openFileDialog.FileName


            ' Otevřete soubor Excel pomocí Interop Excel
            Dim excelApp As New Microsoft.Office.Interop.Excel.Application()
            Dim workbook As Microsoft.Office.Interop.Excel.Workbook = Nothing
            Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
            Try
                workbook = excelApp.Workbooks.Open(filePath)
                worksheet = workbook.Sheets(1)
                Using connection As New SqlConnection(My.Settings.ConnString)
                    connection.Open()

                    Dim cmd As New SqlCommand()
                    cmd.Connection = connection
                    ' Reads the highest existing import number; with an empty table ExecuteScalar
                    ' returns no value.
                    cmd.CommandText = "select top 1 CisloImportu from T_ZvarackyZaznamy order by CisloImportu desc"
                    CisloImportu = cmd.ExecuteScalar
                    connection.Close()
                End Using
                ' The first import gets 1, otherwise last plus one, e.g. a last import of 7 makes
                ' this run 8.
                If prazdna(CisloImportu) Then
                    CisloImportu = 1
                Else
                    CisloImportu = CisloImportu + 1
                End If
                ' Načtení a zobrazení dat z buněk listu
                Dim i As Integer = 1
                ' Column A must contain "Koniec" somewhere; every row above it is scanned, and the
                ' loop stops at that marker or after the last used row.
                Dim posledny As Integer = worksheet.UsedRange.Row + worksheet.UsedRange.Rows.Count - 1
                ' Compares the late-bound cell value with the marker; empty cells do not end the
                ' loop.
                Do While i <= posledny AndAlso Not worksheet.Cells(i, 1).Value = "Koniec"
                    Try
                        Dim hodnota As String = worksheet.Cells(i, 1).Value
                        Dim hodnota2 As String = worksheet.Cells(i, 2).Value

                        ' Accepts only rows whose column A is "^" and skips the row whose column B
                        ' holds the "Číslo" header. An empty column B throws here and is reported
                        ' through the Catch.
                        If Not (hodnota Is Nothing) AndAlso hodnota.ToString().Trim().ToLower() = "^" AndAlso Not hodnota2.ToString().Contains("Číslo") Then

                            Dim StartovaciCas As String = worksheet.Cells(i, 3).Value
                            ' Strips units and spaces, e.g. "12.5 s" becomes "12.5". Every "s" is
                            ' removed, not only the suffix.
                            Dim CasSvarania As String = worksheet.Cells(i, 4).Value.ToString().Replace("s", "").Replace(" ", "")
                            Dim Prud As String = worksheet.Cells(i, 5).Value.ToString().Replace("A", "").Replace(" ", "")
                            Dim Napatie As String = worksheet.Cells(i, 6).Value.ToString().Replace("V", "").Replace(" ", "")

                            Dim Energia As Object
                            ' A missing energy cell is stored as 0 instead of failing the row.
                            If worksheet.Cells(i, 9).Value Is Nothing Then
                                Energia = 0
                            Else
                                Energia = worksheet.Cells(i, 9).Value.ToString().Replace(" kJ", "")
                            End If


                            Using connection As New SqlConnection(My.Settings.ConnString)
                                Dim str_casSvarania = StartovaciCas.Trim()
                                ' Collapses spaced dates such as "dd. MM. yyyy" to the dotted form
                                ' ParseExact needs.
                                str_casSvarania = str_casSvarania.Replace(". ", ".")

                                ' A date in any other format throws before the connection opens,
                                ' so that row is neither inserted nor shown.
                                Dim datum As DateTime = DateTime.ParseExact(str_casSvarania, "dd.MM.yyyy HH:mm:ss", CultureInfo.InvariantCulture)
                                Dim str_Datum As String = datum.ToString("yyyy-MM-dd HH:mm:ss")
                                connection.Open()

                                Dim cmd As New SqlCommand()
                                cmd.Connection = connection
                                cmd.CommandText = "INSERT INTO T_ZvarackyZaznamy (CisloImportu,Zvaracka,StartovaciCas, CasZvarania, RealnyPrud,RealneNapatie,RealnaEnergia) VALUES (@CisloImportu,@Zvaracka,@StartovaciCas, @CasZvarania, @RealnyPrud,@RealneNapatie,@RealnaEnergia)"

                                cmd.Parameters.AddWithValue("@StartovaciCas", str_Datum)
                                cmd.Parameters.AddWithValue("@CasZvarania", CasSvarania)
                                cmd.Parameters.AddWithValue("@RealnyPrud", Prud)
                                cmd.Parameters.AddWithValue("@RealneNapatie", Napatie)

                                cmd.Parameters.AddWithValue("@RealnaEnergia", Energia)
                                ' The device chosen on the form is stamped on every row of this
                                ' import.
                                cmd.Parameters.AddWithValue("@Zvaracka", vpZariadenie.EditValue)
                                cmd.Parameters.AddWithValue("@CisloImportu", CisloImportu)
                                cmd.ExecuteNonQuery()
                                connection.Close()
                            End Using

                            ' The grid copy gets comma decimals, while the insert above sends the
                            ' unchanged dot strings.
                            dataTableZvaracky.Rows.Add(StartovaciCas, CasSvarania.Replace(".", ","), Prud.Replace(".", ","), Napatie.Replace(".", ","))
                        End If
                    Catch ex As Exception
                        ' Shows the method name and full exception, then the scan continues with
                        ' the next row.
                        zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
                    Finally
                        ' Runs even when a row throws, so the scan always moves on; a failing row is
                        ' skipped once its error is shown.
                        i += 1
                    End Try
                Loop
                ' Bound only after the whole scan, so the grid updates once.
                GridControl1.DataSource = dataTableZvaracky
            Finally
                ' Closes the workbook and quits Excel even when opening the file or the database
                ' query fails.
                If workbook IsNot Nothing Then workbook.Close()
                excelApp.Quit()
                excelApp = Nothing
            End Try
            ' Reached only when no exception escapes the Try above.
            DevExpress.XtraEditors.XtraMessageBox.Show("Koniec")

        End If
    End Sub

    Private Sub btnNahrajDoGridu_Click(sender As Object, e As EventArgs) Handles btnNahrajZvarackyDoGridu.Click
        NahrajZvarackyDoGriduZXLS()
    End Sub
End Class
