' Shows the rows of T_DatovaZostavaPlanUdrzby in the grid gwPlanUdrzby, filtered by the chosen
' device and date range, and writes grid edits back to the database. On load the table adapter
' gets its connection and filtruj fills SQLDataDS. Filter changes and the refresh button go
' through Obnovit, which refills the data and restores the grid focus. Row updates, the save
' button and deletes go through Ulozit, which pushes the changes in the same SQLDataDS table
' through the table adapter.
Imports System.Reflection
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class F_PlanUdrzby

    Private Sub F_PlanUdrzby_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
           
            ' Only Ulozit uses this adapter connection; filtruj opens its own connection for each
            ' fetch.
            T_DatovaZostavaPlanUdrzbyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            filtruj()

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The device and date conditions are kept in separate strings because later checks on
            ' them decide which parameters to add, so the SQL text and the parameter set always
            ' match.
            Dim sWhere As String = ""
            Dim sWhereDatum As String = ""
            Dim sWhere1 As String = ""

            If Not prazdna(vpZariadenie.EditValue) Then sWhere1 = " and Zariadenie = @Zariadenie"

            ' The date filter applies only when both dates are set. For example, if DatumOd is set
            ' and DatumDo is empty, all rows for the device are returned. The single space marks
            ' "no date filter" and is tested for later.
            If vpDatumOd.EditValue = Nothing Or vpDatumDo.EditValue = Nothing Then
                sWhereDatum = " "
            Else
                ' Both bounds are inclusive. The values are passed with .Date, so any time part is
                ' dropped.
                sWhereDatum = " and PlanDatum >= @DatumOd and PlanDatum <= @DatumDo"
            End If

            sWhere = sWhere & sWhere1 & sWhereDatum

            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                ' Clearing first keeps rows from an earlier filter from staying alongside the new
                ' result.
                SQLDataDS.T_DatovaZostavaPlanUdrzby.Clear()

                Dim dataAdapterT_ZisluZdroje As SqlClient.SqlDataAdapter
                Dim sSQL As String = "SELECT   * "
                sSQL = sSQL & " FROM T_DatovaZostavaPlanUdrzby  "
                ' "1=1" lets every optional condition start with " and".
                sSQL = sSQL & " where 1=1 " & sWhere
                conn.Open()

                dataAdapterT_ZisluZdroje = New SqlClient.SqlDataAdapter(sSQL & sWhere, conn)
                ' User values go in as parameters, not as SQL text.
                If sWhere1 <> "" Then dataAdapterT_ZisluZdroje.SelectCommand.Parameters.AddWithValue("@Zariadenie", CStr(vpZariadenie.EditValue))
                If sWhereDatum <> " " Then
                    dataAdapterT_ZisluZdroje.SelectCommand.Parameters.AddWithValue("@DatumOd", CDate(vpDatumOd.EditValue).Date)
                    dataAdapterT_ZisluZdroje.SelectCommand.Parameters.AddWithValue("@DatumDo", CDate(vpDatumDo.EditValue).Date)
                End If
                dataAdapterT_ZisluZdroje.Fill(SQLDataDS, "T_DatovaZostavaPlanUdrzby")
                conn.Close()
            End Using

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub vpIbaNevykonane_CheckedChanged(sender As Object, e As EventArgs)
        Obnovit()
    End Sub


    Public Sub Obnovit()
        Try

            ' Refilling rebuilds the rows, so the focused handle is saved. Restoring it returns to
            ' the same position, which is not necessarily the same record.
            Dim i As Integer = gwPlanUdrzby.FocusedRowHandle

            filtruj()

            gwPlanUdrzby.FocusedRowHandle = i

            ' Turning MultiSelect off and on again resets the selection, so only the focused row
            ' ends up selected.
            gwPlanUdrzby.OptionsSelection.MultiSelect = False
            gwPlanUdrzby.OptionsSelection.MultiSelect = True

            gwPlanUdrzby.Focus()
            gwPlanUdrzby.SelectRow(gwPlanUdrzby.FocusedRowHandle)

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub


    Private Sub Ulozit()
        ' Without EndEdit, a value still being edited in the binding source would not be in the
        ' table and Update would skip it.
        TDatovaZostavaPlanUdrzbyBindingSource.EndEdit()
        ' Update sends the inserted, modified and deleted rows of the table to the database.
        T_DatovaZostavaPlanUdrzbyTableAdapter.Update(SQLDataDS.T_DatovaZostavaPlanUdrzby)

    End Sub


    Private Sub vpZariadenie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpZariadenie.SelectedIndexChanged
        Obnovit()
    End Sub

    Private Sub gwObjednavky_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gwPlanUdrzby.RowUpdated
        Ulozit()
    End Sub

    Private Sub btnUloz_Click(sender As Object, e As EventArgs) Handles btnUloz.Click
        Ulozit()
    End Sub

    Private Sub btnPridat_Click(sender As Object, e As EventArgs) Handles btnPridat.Click
        ' A new row needs a chosen device. Its text is written into colZariadenie, so the new row
        ' matches the current filter.
        If Not prazdna(vpZariadenie.Text) Then
            gwPlanUdrzby.AddNewRow()

            gwPlanUdrzby.SetFocusedRowCellValue(colZariadenie, vpZariadenie.Text)

            'tu som pridal, aby aj zariadenie pridalo textbox a aby nebola poloprazdna editovaci box
            gwPlanUdrzby.SelectRow(DevExpress.XtraGrid.GridControl.NewItemRowHandle)

            'nastavim focus aby hned bol editovany textbox typu udrzby
            gwPlanUdrzby.FocusedColumn = colUdrzba
            gwPlanUdrzby.ShowEditor()
        Else
            XtraMessageBox.Show("Vyberte zariadenie pre ktoré idete vytvárať novú údržbu.")
            Exit Sub
        End If

    End Sub

    Private Sub btnZmazat_Click(sender As Object, e As EventArgs) Handles btnZmazat.Click
        If XtraMessageBox.Show("Chcete zmazať riadok? Zmazanie je nevratné.", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' DeleteRow only removes the row from the bound table. The immediate Ulozit sends the
            ' delete to the database, which is why the prompt warns that it cannot be undone.
            gwPlanUdrzby.DeleteRow(gwPlanUdrzby.FocusedRowHandle)
            Ulozit()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both date editors, so each date change queries the database again.
    ''' </summary>
    Private Sub vpDatumOd_EditValueChanged(sender As Object, e As EventArgs) Handles vpDatumOd.EditValueChanged, vpDatumDo.EditValueChanged
        Obnovit()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwPlanUdrzby)
    End Sub

    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        gwPlanUdrzby.ShowPrintPreview()
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Obnovit()
    End Sub

End Class
