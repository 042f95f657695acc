' Loads module records and their file-type records from SQL Server into SQLDataDS, shows them in
' two grids, and writes every change back on save. Load fills the dataset, binds BS_Typy to the
' type table, and then filters it by the current module. Each later change of the current module
' refilters it. Saving commits pending edits on both binding sources before
' TableAdapterManager.UpdateAll writes the dataset. Grid menus, row styles and keys go to shared
' handlers.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views

Imports System.Data.SqlClient

Public Class F_Moduly

    Private Sub F_Moduly_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load


        Try

            ' Both table adapters are pointed at the connection string from settings, the same one
            ' LoadData reads from.
            Me.T_Cis_ModulTypSuborTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.T_Cis_ModulyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            NastavFormPristup()

            ci_LookUpEdit_TypSubor(F_Main.ParamProg.DSCis, Me.ciTypSub)

            LoadData()

            ' The types are bound to their table and follow the current module here, since Mono's
            ' BindingSource drops the relation set as DataMember before its DataSource.
            Me.BS_Typy.DataSource = Me.SQLDataDS
            Me.BS_Typy.DataMember = "T_Cis_ModulTypSubor"
            ' Binding happens after LoadData, so this direct call applies the first filter.
            ' Earlier events were ignored by the guard in the handler.
            BS_Moduly_CurrentItemChanged(Nothing, Nothing)

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub


    Private Sub BS_Moduly_CurrentItemChanged(sender As Object, e As EventArgs) Handles BS_Moduly.CurrentItemChanged
        ' Until BS_Typy is bound to SQLDataDS, there is nothing to filter, so current-item events
        ' raised while loading return here.
        If Me.BS_Typy.DataSource IsNot Me.SQLDataDS Then Return
        Try
            ' Any edit in progress on a type row is committed before the filter can hide that row.
            Me.BS_Typy.EndEdit()
            Dim modul = TryCast(Me.BS_Moduly.Current, DataRowView)
            ' A current module with KodModul 5 gives the filter "KodModul = 5". No current row, or
            ' a null key, gives "KodModul = -1", which matches only types stored with that key.
            Me.BS_Typy.Filter = "KodModul = " & If(modul Is Nothing OrElse IsDBNull(modul("KodModul")), -1, modul("KodModul"))
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub


    Private Sub NastavFormPristup()

    End Sub


    Private Sub LoadData()


        Try

            Using SpojenieSQL As New SqlConnection(My.Settings.ConnString)

                ' The table is cleared first, so after a reload it holds only what this query
                ' returns.
                SQLDataDS.T_Cis_Moduly.Clear()

                Dim sdotaz As String = "SELECT  * from T_Cis_Moduly where 1=1 "
                SpojenieSQL.Open()

                Dim adapterStav As New SqlDataAdapter(sdotaz, SpojenieSQL)
                adapterStav.Fill(SQLDataDS, "T_Cis_Moduly")
                SpojenieSQL.Close()

            End Using

            Using SpojenieSQL As New SqlConnection(My.Settings.ConnString)

                ' Types are loaded on a second connection after the modules, so the rows they
                ' refer to are already present.
                SQLDataDS.T_Cis_ModulTypSubor.Clear()

                Dim sdotaz As String = "SELECT  * from T_Cis_ModulTypSubor where 1=1 "
                SpojenieSQL.Open()

                Dim adapterStav As New SqlDataAdapter(sdotaz, SpojenieSQL)
                adapterStav.Fill(SQLDataDS, "T_Cis_ModulTypSubor")
                SpojenieSQL.Close()

            End Using

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

    Private Sub BT_ok_Click(sender As System.Object, e As System.EventArgs) Handles BT_ulozit.Click

        Try

            ' Pending grid edits are committed to the bound rows first, so UpdateAll sees them.
            ' The types are bound to their table, filtered by the current module.
            Me.BS_Typy.EndEdit()
            Me.BS_Moduly.EndEdit()

            ' Inserts, updates and deletes in both tables are sent here. Any exception is reported
            ' by zobr_chybu rather than thrown.
            TableAdapterManager.UpdateAll(Me.SQLDataDS)

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub


    Private Sub gwCP_PopupMenuShowing(sender As Object, e As Grid.PopupMenuShowingEventArgs) Handles gwTypySuborov.PopupMenuShowing, gwModuly.PopupMenuShowing
        gridview_PopupMenuShowing(sender, e)
    End Sub


    Private Sub ZmenaStyluGW(sender As Object, e As Grid.RowStyleEventArgs) Handles gwTypySuborov.RowStyle, gwModuly.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub


    Private Sub grCP_KeyDown(sender As Object, e As KeyEventArgs) Handles grTypySuborov.KeyDown, grModuly.KeyDown
        grid_KeyDown(sender, e)
    End Sub


    Private Sub B_pridat_Click(sender As System.Object, e As System.EventArgs) Handles btbPridatModul.Click
        gwModuly.AddNewRow()
        ' Selecting the new-item row and focusing ModulSkratka lets typing start in the
        ' abbreviation cell.
        gwModuly.SelectRow(GridControl.NewItemRowHandle)
        gwModuly.FocusedColumn = gwModuly.Columns("ModulSkratka")


    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles btnPridatTyp.Click

        ' The module row is committed first, so its KodModul can be read from Current.
        Me.BS_Moduly.EndEdit()
        Me.gwTypySuborov.AddNewRow()
        Me.gwTypySuborov.SelectRow(GridControl.NewItemRowHandle)
        Me.gwTypySuborov.SetFocusedRowCellValue(Me.colPredv, False)
        ' The new type gets Predv False and the current module's KodModul, which links it to that
        ' module and keeps it inside the active filter.
        If Me.BS_Moduly.Current IsNot Nothing Then Me.gwTypySuborov.SetFocusedRowCellValue(Me.colKodModul1, Me.BS_Moduly.Current("KodModul"))

    End Sub

    Private Sub btnTypySuborov_Click(sender As System.Object, e As System.EventArgs) Handles btnTypySuborov.Click
        ' The dialog runs modally and is disposed once closed, since ShowDialog does not dispose
        ' the form.
        Dim frm As New F_TypySuborov
        frm.StartPosition = FormStartPosition.CenterParent
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnZmazatTyp_Click(sender As System.Object, e As System.EventArgs) Handles btnZmazatTyp.Click
        ' The focused type row is removed only from the bound data. The database changes when the
        ' user saves.
        Me.gwTypySuborov.DeleteRow(Me.gwTypySuborov.FocusedRowHandle)
    End Sub
End Class
