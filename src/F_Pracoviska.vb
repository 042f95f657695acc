' Loads every row of the V_Pracoviska database view into a typed dataset table and shows it in a
' DevExpress grid through a binding source. Loading runs when the form opens and again on the
' refresh button, and each run replaces the previous rows. Row styling, the context menu, key
' handling and Excel export are passed to shared helpers in M_XtraGridView. Errors are shown
' through zobr_chybu, prefixed with the failing method's name.
Imports System.Windows.Forms.DialogResult
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts


Public Class F_Pracoviska

    Private Sub F_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            filtruj()

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try

    End Sub

    Private Sub filtruj()

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strSQL As String
            Dim da As SqlClient.SqlDataAdapter


            strSQL = "SELECT  * "
            strSQL = strSQL & " FROM V_Pracoviska "
            ' The always-true condition lets further filters be appended as " and ..." without
            ' checking whether a WHERE clause exists; none are added, so all rows load.
            strSQL = strSQL & " where 1=1 "

            ' Fill adds to the existing table, so without this clear, rows deleted in the database
            ' would stay and a refresh could duplicate rows.
            Me.SQLDataDS.V_Pracoviska.Clear()

            Dim cn As New SqlClient.SqlConnection(My.Settings.ConnString)
            Using (cn)
                cn.Open()
                da = New SqlClient.SqlDataAdapter(strSQL, cn)
                da.Fill(Me.SQLDataDS, "V_Pracoviska")
                cn.Close()
            End Using

            BS_pracoviska.DataSource = Me.SQLDataDS
            BS_pracoviska.DataMember = "V_Pracoviska"

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        Finally
            ' In Finally so the wait cursor is reset even when loading fails.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As RowStyleEventArgs) Handles gwPracoviska.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwPracoviska_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles gwPracoviska.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub grPracoviska_KeyDown(sender As Object, e As KeyEventArgs) Handles grPracoviska.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwPracoviska)
    End Sub

End Class
