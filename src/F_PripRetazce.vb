' Shows the rows of table T_Cis_PripRet in a DevExpress grid and lets the user edit and save them.
' On load it gives the table adapter a connection from settings, fills the company lookup and then
' loads the rows. Saving writes the bound edits back through the same adapter. Grid menus, row
' styles and keys are all handled by the shared M_XtraGridView routines.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Public Class F_PripRetazce



    Private Sub F_PripRetazce_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Update writes through this connection, so it uses the same connection string that
            ' LoadData reads from.
            Me.T_Cis_PripRetTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            M_Roletky.ciLookUpEdit_Spolocnost(F_Main.ParamProg.DSCis, ciSpol)

            LoadData()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub

    Private Sub LoadData()
        Try
            Dim cmd As String
            Using db As New SqlClient.SqlConnection(My.Settings.ConnString)
                ' Clearing first stops a reload from adding a second copy of rows already in the
                ' table.
                SQLDataDS.T_Cis_PripRet.Clear()
                ' As written, "where 1=1" filters nothing, so every row is loaded.
                cmd = "SELECT  * from T_Cis_PripRet where 1=1 "
                db.Open()
                Dim da As New SqlDataAdapter(cmd, db)
                da.Fill(SQLDataDS, "T_Cis_PripRet")
                db.Close()
            End Using
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub


    Private Sub BT_ok_Click(sender As Object, e As EventArgs) Handles BT_ulozit.Click

        Try
            ' EndEdit commits the edit in progress; without it Update would miss the last change.
            TCisPripRetBindingSource.EndEdit()
            T_Cis_PripRetTableAdapter.Update(SQLDataDS.T_Cis_PripRet)

        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try

    End Sub

    Private Sub gw_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwPripRet.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As RowStyleEventArgs) Handles gwPripRet.RowStyle, gwPripRet.RowStyle

        M_XtraGridView.ZmenaStyluAutoFind(sender, e)

    End Sub

    Private Sub grCP_KeyDown(sender As Object, e As KeyEventArgs) Handles grPripRet.KeyDown, grPripRet.KeyDown

        M_XtraGridView.grid_KeyDown(sender, e)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles btnPridat.Click
        ' Commits any pending edit before the grid starts a new row.
        TCisPripRetBindingSource.EndEdit()
        gwPripRet.AddNewRow()
        gwPripRet.SelectRow(DevExpress.XtraGrid.GridControl.NewItemRowHandle)
    End Sub
End Class
