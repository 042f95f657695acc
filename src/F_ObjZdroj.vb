' Lists rows of the V_Objednavky view, filtered by a date range and four check boxes. Every filter
' change, the refresh button and both year buttons call filtruj. It builds a WHERE clause from the
' controls, clears and refills the V_Objednavky table in SQLDataDS, rebinds the grid's binding
' source and shows the update time. The date change handlers are attached only after the first
' load. The year buttons detach them while both dates move, so each click reloads once. Grid
' export, popup menu, row style and key handling are passed on to shared helpers.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Public Class F_ObjZdroj

    ''' <summary>
    ''' The default range runs from the first day of the server month to 31 December of the server
    ''' year. The handlers are attached after the first filtruj, so these two assignments do not
    ''' trigger extra reloads.
    ''' </summary>
    Private Sub F_Objednavky_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        eOd.DateTime = FirstDayOfMonth(datetime_server)

        eDo.DateTime = New DateTime(datetime_server.Year, 12, 31)

        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

    End Sub

    Private Sub datum_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        filtruj()
    End Sub

    Private Sub filtruj()
        Try
            Dim sSQLO As String
            Dim strd1, strd2, typo, stre, filtstorno, filtmedzispol As String

            Cursor = Cursors.WaitCursor

            filtstorno = ""
            typo = ""
            filtmedzispol = ""

            ' If exactly one date is empty, nothing reloads and the grid keeps its old rows. If
            ' both are empty, the date condition is dropped below.
            If (eOd.EditValue = Nothing And eDo.EditValue <> Nothing) Or (eOd.EditValue <> Nothing And eDo.EditValue = Nothing) Then
                Exit Sub
            End If

            ' An Exit Sub inside Try still runs Finally, so the cursor is restored on these early
            ' exits too.
            If eOd.DateTime > eDo.DateTime Then
                MsgBox("Dátum OD je > ako Dátum DO.")
                Exit Sub
            End If

            If eOd.EditValue = Nothing Or eDo.EditValue = Nothing Then
                stre = " "
            Else
                ' Each bound becomes a quoted year/month/day literal, for example '2024/3/5' for 5
                ' March 2024. Both bounds are inclusive.
                strd1 = "'" & eOd.EditValue.year & "/" & eOd.EditValue.month & "/" & eOd.EditValue.day & "'"
                strd2 = "'" & eDo.EditValue.Year & "/" & eDo.EditValue.month & "/" & eDo.EditValue.day & "'"

                stre = " and Datum >= " & strd1 & " and Datum <= " & strd2
            End If

            ' Both boxes checked means no restriction on RelTPObj. Only eDosleObj gives 1, only
            ' eVysleObj gives 2, and neither gives rows whose RelTPObj is neither 1 nor 2.
            If eDosleObj.Checked = True And eVysleObj.Checked = True Then
                typo = " "
            ElseIf eDosleObj.Checked = False And eVysleObj.Checked = False Then
                typo = " and (RelTPObj <> 1 and RelTPObj <> 2 )"
            ElseIf eDosleObj.Checked = True Then
                typo = " and (RelTPObj =1 )"
            ElseIf eVysleObj.Checked = True Then
                typo = " and (RelTPObj =2 )"
            End If

            ' Unless eStornovane is checked, rows that have a DatStorn value are hidden.
            If eStornovane.Checked = False Then
                filtstorno = " and DatStorn is null"
            End If

            ' When unchecked, the listed Spol/RefAD pairs are excluded.
            If eMedziZav.Checked = False Then
                filtmedzispol = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"
            End If

            ' Cleared first so rows from the previous filter do not stay next to the new result.
            Me.SQLDataDS.V_Objednavky.Clear()

            ' The "1=1" lets every fragment begin with " and", whichever fragments are present.
            sSQLO = "select * from V_Objednavky where 1=1 " & stre & typo & filtmedzispol & filtmedzispol & filtstorno

            Using sqlConnection1 As New SqlConnection(My.Settings.ConnString)
                Dim adapt As SqlDataAdapter

                sqlConnection1.Open()
                adapt = New SqlDataAdapter(sSQLO, sqlConnection1)
                adapt.Fill(Me.SQLDataDS, "V_Objednavky")
                sqlConnection1.Close()
            End Using

            VObjednavkyBindingSource.DataSource = Me.SQLDataDS
            VObjednavkyBindingSource.DataMember = "V_Objednavky"

            eCasAktualizacie.EditValue = hodn_z_tab_null("T_CasAktualizacie", "Obj", "KodAkt = 0")

        Catch ex As Exception
            ' The message carries the method name followed by the full exception text.
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf & vbCrLf & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        filtruj()
    End Sub

    Private Sub eDosleObj_CheckedChanged(sender As Object, e As EventArgs) Handles eDosleObj.CheckedChanged
        filtruj()
    End Sub

    Private Sub eVysleObj_CheckedChanged(sender As Object, e As EventArgs) Handles eVysleObj.CheckedChanged
        filtruj()
    End Sub

    Private Sub eMedziZav_CheckedChanged(sender As Object, e As EventArgs) Handles eMedziZav.CheckedChanged
        filtruj()
    End Sub

    Private Sub eStornovane_CheckedChanged(sender As Object, e As EventArgs) Handles eStornovane.CheckedChanged
        filtruj()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        ExportGridToXls(gwObjednavky)
    End Sub

    Private Sub gwMat_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwObjednavky.PopupMenuShowing
        gridview_PopupMenuShowing(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwObjednavky.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl_KeyDown(sender As Object, e As KeyEventArgs) Handles grObjednavky.KeyDown
        grid_KeyDown(CType(sender, DevExpress.XtraGrid.GridControl), e)
    End Sub

    ''' <summary>
    ''' Detaching the handlers stops each date assignment from reloading on its own, so only the
    ''' explicit filtruj below runs. An empty date stays empty.
    ''' </summary>
    Private Sub btnRokDole_Click(sender As Object, e As EventArgs) Handles btnRokDole.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged

        If eOd.EditValue IsNot Nothing Then eOd.DateTime = eOd.DateTime.AddYears(-1)
        If eDo.EditValue IsNot Nothing Then eDo.DateTime = eDo.DateTime.AddYears(-1)
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

    ''' <summary>
    ''' Works like btnRokDole but moves forward. For example, 1 March 2024 becomes 1 March 2025, and
    ''' AddYears turns 29 February 2024 into 28 February 2025.
    ''' </summary>
    Private Sub btnRokHore_Click(sender As Object, e As EventArgs) Handles btnRokHore.Click
        RemoveHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        RemoveHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
        eOd.DateTime = eOd.DateTime.AddYears(+1)
        eDo.DateTime = eDo.DateTime.AddYears(+1)
        filtruj()

        AddHandler eOd.EditValueChanged, AddressOf datum_EditValueChanged
        AddHandler eDo.EditValueChanged, AddressOf datum_EditValueChanged
    End Sub

End Class
