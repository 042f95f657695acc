''' <summary>
''' Edits the company-type lookup table in a DevExpress grid bound to a typed dataset table. On
''' load, the table adapter is given the configured connection, and the dataset table is filled.
''' Adding and deleting rows change only the in-memory table. Nothing reaches the database until the
''' save button sends pending inserts, updates and deletes through the adapter. Exceptions are
''' passed to M_Rozne.zobr_chybu with the method name.
''' </summary>
Public Class F_Cis_TypyFirmy

    Private Sub F_Cis_TypyFirmy_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The save handler's Update call uses this connection, so it has to be set here.
            Me.T_Cis_TypyFirmyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            LoadData()
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub LoadData()
        Try
            Dim strSQL As String
            Using conn = New SqlClient.SqlConnection(My.Settings.ConnString)
                ' Clearing first makes a reload replace the rows instead of adding to them.
                Me.SQLDataDS.T_Cis_TypyFirmy.Clear()
                strSQL = "SELECT  * from T_Cis_TypyFirmy where 1=1 "
                conn.Open()
                Dim adapterCP As New SqlClient.SqlDataAdapter(strSQL, conn)
                adapterCP.Fill(Me.SQLDataDS, "T_Cis_TypyFirmy")
                conn.Close()
            End Using
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub gw_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwTypyFirmy.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwTypyFirmy.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub grCP_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grTypyFirmy.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub btnPridat_Click(sender As Object, e As EventArgs) Handles btnPridat.Click
        ' Commits any edit in progress before a new row is started.
        Me.TCisTypyFirmyBindingSource.EndEdit()
        Me.gwTypyFirmy.AddNewRow()
        Me.gwTypyFirmy.SelectRow(DevExpress.XtraGrid.GridControl.NewItemRowHandle)
    End Sub


    Private Sub BT_ok_Click(sender As Object, e As EventArgs) Handles BT_ulozit.Click
        Try
            ' Commits the row being edited so that Update includes it.
            Me.TCisTypyFirmyBindingSource.EndEdit()
            Me.T_Cis_TypyFirmyTableAdapter.Update(Me.SQLDataDS.T_Cis_TypyFirmy)
        Catch ex As Exception
            M_Rozne.zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub btmZmazat_Click(sender As Object, e As EventArgs) Handles btmZmazat.Click
        If Me.gwTypyFirmy.GetSelectedRows IsNot Nothing Then
            If (DevExpress.XtraEditors.XtraMessageBox.Show("Chcete zmazať typ firmy?", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                ' Only marks the focused row as deleted in the dataset; the database row goes on
                ' save.
                Me.gwTypyFirmy.DeleteRow(Me.gwTypyFirmy.FocusedRowHandle)
            End If
        End If
    End Sub

End Class
