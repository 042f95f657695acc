''' <summary>
''' A form for editing monthly plan rows from table T_PridHodnPlan in a grid bound through
''' TPridanaHodnotaBindingSource to the SQLDataDS dataset. Loading the form sets up the table
''' adapter's connection and the year dropdown vpRok, then calls filtruj. Changing the year or
''' pressing refresh calls filtruj again. Edits are saved through uloz, both on every committed grid
''' row and on the save button. A further button adds zero-valued rows for any of months 1 to 12
''' missing in the chosen year, and grid export, styling, menus and keys are handed to
''' M_XtraGridView helpers.
''' </summary>
Public Class F_PlanPridHodn
    Private Sub F_PlanPridHodn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The adapter gets its own connection built from the same settings string that filtruj
            ' uses, so loading and saving run on separate connection objects.
            T_PridHodnPlanTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(My.Settings.ConnString)

            gwPlanPridHodn.ColumnPanelRowHeight = 50

            gwPlanPridHodn.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

            ' vpRok must be filled before filtruj reads its EditValue below.
            M_Rozne.RokyRoletka(vpRok, True, True)

            filtruj()

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim sqlWhere As String = ""
            ' With no year chosen, no Rok condition is added, so all years load, ordered by year
            ' and then month; "where 1=1" lets the optional clause always start with " and".
            If Not M_Rozne.prazdna(vpRok.EditValue) Then
                sqlWhere = " and Rok = @Rok"
            End If

            Dim sSql As String = "SELECT  * "
            sSql = sSql & " FROM T_PridHodnPlan "
            sSql = sSql & " where 1=1 " & sqlWhere & " order by rok, mesiac"

            ' Clearing first stops rows of the previously shown year from staying in the table
            ' after the next Fill.
            SQLDataDS.T_PridHodnPlan.Clear()

            Using sqlConn As New System.Data.SqlClient.SqlConnection(My.Settings.ConnString)
                sqlConn.Open()

                Dim da = New System.Data.SqlClient.SqlDataAdapter(sSql, sqlConn)
                If sqlWhere <> "" Then
                    ' The parameter is added only when the @Rok placeholder is in the query text.
                    da.SelectCommand.Parameters.AddWithValue("@Rok", vpRok.EditValue)
                End If
                da.Fill(SQLDataDS, "T_PridHodnPlan")


                sqlConn.Close()
            End Using
            TPridanaHodnotaBindingSource.DataSource = SQLDataDS
            TPridanaHodnotaBindingSource.DataMember = "T_PridHodnPlan"

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnUlozit_Click(sender As Object, e As EventArgs) Handles btnUlozit.Click
        Try
            uloz()
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        Finally
            ' Runs after every save attempt, whether it succeeded or failed, and closes pooled
            ' connections for the whole process.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub gwPracPlan_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gwPlanPridHodn.RowUpdated
        ' Each committed row edit is written to the database at once; the 1 or -1 result of uloz
        ' is not checked here.
        uloz()
    End Sub
    Function uloz() As Integer
        Dim lVratFunkcii As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Validate and EndEdit push the cell still being edited into the dataset, otherwise
            ' Update would not send that last value.
            Me.Validate()


            TPridanaHodnotaBindingSource.EndEdit()

            T_PridHodnPlanTableAdapter.Update(SQLDataDS)

            lVratFunkcii = 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            lVratFunkcii = -1
        Finally
            Me.Cursor = Cursors.Default
        End Try
        Return lVratFunkcii
    End Function
    Private Sub btnVytvAktPlan_Click(sender As Object, e As EventArgs) Handles btnVytvAktPlan.Click
        Try

            Dim objDS = New SQLDataDS


            If M_Rozne.prazdna(vpRok.EditValue) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Vyberte rok.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            For i As Integer = 1 To 12
                ' Searches only the rows filtruj loaded, e.g. year 2024 and i = 3 gives "Mesiac=3
                ' and Rok = 2024"; if months 1 to 5 exist, rows for months 6 to 12 are added.
                Dim rowsFound() As DataRow = SQLDataDS.Tables("T_PridHodnPlan").Select("Mesiac=" & i & " and Rok = " & vpRok.EditValue)
                If rowsFound.Count = 0 Then
                    gwPlanPridHodn.AddNewRow()

                    gwPlanPridHodn.SetFocusedRowCellValue(colRok, vpRok.EditValue)
                    gwPlanPridHodn.SetFocusedRowCellValue(colMesiac, i)

                    gwPlanPridHodn.SetFocusedRowCellValue(colPlanMatNakl, 0)
                    gwPlanPridHodn.SetFocusedRowCellValue(colPlanVynosy, 0)

                    ' Each new month row is committed and saved on its own before the next one is
                    ' added.
                    TPridanaHodnotaBindingSource.EndEdit()
                    T_PridHodnPlanTableAdapter.Update(SQLDataDS)
                End If
            Next

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub vpRok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRok.SelectedIndexChanged
        filtruj()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub


    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwPlanPridHodn)
    End Sub
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwPlanPridHodn.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwPopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwPlanPridHodn.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub
    Private Sub gr_KeyDown(sender As Object, e As KeyEventArgs) Handles grPridHodnPlan.KeyDown
        Call M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

End Class
