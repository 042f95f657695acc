' A form that loads rows from the SQL view V_ObjD_Vyhodnotenie into the DevExpress grid gwObjD,
' filtered by company, delivery year and month, entry year and two checkboxes. Load fills the
' filter controls while their change handlers are detached, runs filtruj once, then reattaches
' them, so each later filter change goes through Obnovit, which reruns filtruj and restores the
' focused row. filtruj builds the WHERE clause from optional fragments and reloads the dataset
' table that the binding source shows. Cell styling flags negative margins, footer drawing copies
' three summary totals into fields, and Zobrazit opens F_ObjD for the focused row.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.Data

Public Class F_ObjD_Vyh_Tabulka

    ''' <summary>
    ''' The three totals have no declared type, so they hold Object; they are assigned only in
    ''' gwObjD_CustomDrawFooterCell.
    ''' </summary>
    Private SumFakt
    Private SumHodin
    Private SumPrij

    Private Sub F_ObjD_Vyh_Tabulka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These events already have Handles clauses, so they are detached here so that filling the
        ' controls below does not start a refresh for each change; filtruj then runs exactly once
        ' before they are attached again.
        RemoveHandler vpSpolocnost.EditValueChanged, AddressOf vpSpolocnost_EditValueChanged
        RemoveHandler vpRokDodania.SelectedIndexChanged, AddressOf vpRokDodania_SelectedIndexChanged
        RemoveHandler vpRokZapis.SelectedIndexChanged, AddressOf vpRokZapis_SelectedIndexChanged
        RemoveHandler vpMesDodFa.SelectedIndexChanged, AddressOf vpMesDodFa_SelectedIndexChanged

        M_Rozne.RokyRoletka(vpRokDodania, True, True)
        M_Rozne.RokyRoletka(vpRokZapis, True, False)


        M_Roletky.LookUpEdit_Spolocnost(F_Main.CiselnikDS.DSCis, vpSpolocnost)

        filtruj()
        AddHandler vpSpolocnost.EditValueChanged, AddressOf vpSpolocnost_EditValueChanged
        AddHandler vpRokDodania.SelectedIndexChanged, AddressOf vpRokDodania_SelectedIndexChanged
        AddHandler vpRokZapis.SelectedIndexChanged, AddressOf vpRokZapis_SelectedIndexChanged
        AddHandler vpMesDodFa.SelectedIndexChanged, AddressOf vpMesDodFa_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Every fragment is either empty, a single space or text starting with " and ", so appending
    ''' them after "where 1=1" always gives valid SQL whichever filters are set.
    ''' </summary>
    Private Sub filtruj()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim WhereCislaKat As String = ""
            Dim WherePdoklad As String = ""
            Dim WhereSpol As String = ""
            Dim WhereRefOsoba As String = ""
            Dim today As String = ""
            Dim wherePRK As String = ""
            Dim wheredatumDodania As String = ""
            Dim WhereBDodano As String = ""
            Dim wheredatumZapis As String

            Dim MesiacDodFa As String = ""

            ' The user's values are sent as SQL parameters, and a fragment is added only when
            ' prazdna reports that its control has a value.
            If Not M_Rozne.prazdna(vpSpolocnost.EditValue) Then
                WhereSpol = " and Spol = @Spol"
            End If


            If M_Rozne.prazdna(vpRokDodania.EditValue) Then
                wheredatumDodania = " "
            Else
                wheredatumDodania = " and year(DatDodFakt) = @RokDodania"
            End If


            If M_Rozne.prazdna(vpRokZapis.EditValue) Then
                wheredatumZapis = " "
            Else
                wheredatumZapis = " and year(Datum) = @RokZapis"
            End If
            If M_Rozne.prazdna(vpMesDodFa.EditValue) Then
                MesiacDodFa = " "
            Else
                MesiacDodFa = " and month(DatDodFakt) = @MesDodFa"
            End If


            If vpIbaDodane.Checked Then
                WhereBDodano = " and BDodano = 'True'"
            End If

            ' These two conditions are always applied: only rows with RelTPObj = 1 and no DatStorn
            ' are loaded.
            wherePRK = " and (RelTPObj =1 )"

            today = " and DatStorn is null"

            If Not vpAjMedziSpol.Checked Then
                ' With the box unchecked, a row passes only when its Spol is 1 or 2 and its RefAD
                ' is not one of the excluded values; a row with Spol 3, or with a null RefAD,
                ' fails both branches and is dropped.
                WhereRefOsoba = "  and ((Spol = 1 and RefAD <> 2) or (Spol = 2 and RefAD <>1119 and RefAD <> 1130))"
            End If

            ' The table is cleared first because Fill would otherwise add the new result to the
            ' rows already loaded.
            Me.SQLDataDS.V_ObjD_Vyhodnotenie.Clear()


            ' HrubaMarza treats missing amounts as zero; for example, 1000 invoiced with 300
            ' receipts and a null SumaOper gives 700. MesiacDodFakt supplies the delivery month as
            ' a number.
            Dim sql As String = "select *,(isnull(FaSpoluBezDPH,0)-isnull(SumPrijemky,0)-isnull(SumaOper,0)) as HrubaMarza,"
            ' Equals (FaSpoluBezDPH - SumPrijemky) / HodinyOper, e.g. (1000 - 300 - 200 + 200) /
            ' 20 = 35. A null SumaOper, or a null or zero HodinyOper, makes it null.
            sql += " (isnull(FaSpoluBezDPH,0)-isnull(SumPrijemky,0)-isnull(SumaOper,0) + SumaOper)/nullif(HodinyOper,0)  as PriemHodSadzba,  "
            sql += " month(DatDodFakt) as MesiacDodFakt "
            sql += " from V_ObjD_Vyhodnotenie where 1=1 " & wherePRK & WhereRefOsoba & today & WhereCislaKat & WherePdoklad & WhereSpol & wheredatumDodania & wheredatumZapis & WhereBDodano & MesiacDodFa
            Dim da As SqlDataAdapter
            Using conn As New SqlConnection(My.Settings.ConnString)
                conn.Open()
                da = New SqlDataAdapter(sql, conn)
                ' All four parameters are added on every call, even when their fragment is absent;
                ' an empty control value is sent as DBNull.
                da.SelectCommand.Parameters.AddWithValue("@Spol", If(vpSpolocnost.EditValue, DBNull.Value))
                da.SelectCommand.Parameters.AddWithValue("@RokDodania", If(vpRokDodania.EditValue, DBNull.Value))
                da.SelectCommand.Parameters.AddWithValue("@RokZapis", If(vpRokZapis.EditValue, DBNull.Value))
                da.SelectCommand.Parameters.AddWithValue("@MesDodFa", If(vpMesDodFa.EditValue, DBNull.Value))
                da.Fill(Me.SQLDataDS, "V_ObjD_Vyhodnotenie")
                conn.Close()
            End Using

            ' The binding source is pointed at the refilled table after each load.
            VObjDVyhodnotenieBindingSource.DataSource = Me.SQLDataDS
            VObjDVyhodnotenieBindingSource.DataMember = "V_ObjD_Vyhodnotenie"

            ' The update time shown comes from hodn_z_tab_null on T_CasAktualizacie, column Obj,
            ' for the row with KodAkt = 0.
            eCasAktualizacie.EditValue = M_Rozne.hodn_z_tab_null("T_CasAktualizacie", "Obj", "KodAkt = 0")

        Catch ex As Exception
            ' Errors are reported with the method name, and Finally restores the cursor whether or
            ' not the load failed.
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub datum_EditValueChanged(sender As Object, e As EventArgs)

        filtruj()

    End Sub
    Private Sub gwMat_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwObjD.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(ByVal sender As Object, ByVal e As RowStyleEventArgs) Handles gwObjD.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles grObjD.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

    Private Sub vpIbaUkoncene_CheckedChanged(sender As Object, e As EventArgs)
        Obnovit()
    End Sub

    ''' <summary>
    ''' The focused row handle is saved because reloading the table resets focus; it is restored by
    ''' position, so after a filter change the same handle can point to a different record. The
    ''' MultiSelect toggle comes before SelectRow, so that the refreshed grid ends with the focused
    ''' row selected.
    ''' </summary>
    Public Sub Obnovit()
        Dim fRow As Integer = gwObjD.FocusedRowHandle
        filtruj()
        gwObjD.FocusedRowHandle = fRow
        gwObjD.OptionsSelection.MultiSelect = False
        gwObjD.OptionsSelection.MultiSelect = True
        gwObjD.Focus()
        gwObjD.SelectRow(gwObjD.FocusedRowHandle)
    End Sub

    Private Sub BT_obnovit_Click(sender As Object, e As EventArgs) Handles BT_obnovit.Click
        Obnovit()
    End Sub

    Private Sub vpIbaVyrobne_CheckedChanged(sender As Object, e As EventArgs)
        Obnovit()
    End Sub

    Private Sub btnExportXls_Click(sender As Object, e As EventArgs) Handles btnExportXls.Click
        M_XtraGridView.ExportGridToXls(gwObjD)
    End Sub

    Private Sub btnTlac_Click(sender As Object, e As EventArgs) Handles btnTlac.Click
        gwObjD.ShowPrintPreview()
    End Sub

    Private Sub vpSpolocnost_EditValueChanged(sender As Object, e As EventArgs) Handles vpSpolocnost.EditValueChanged
        Obnovit()
    End Sub


    Private Sub vpRokDodania_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRokDodania.SelectedIndexChanged
        Obnovit()
    End Sub

    Private Sub vpRokZapis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpRokZapis.SelectedIndexChanged
        Obnovit()
    End Sub
    Private Sub B_zobrazit_Click(sender As Object, e As EventArgs) Handles B_zobrazit.Click

        Zobrazit()

    End Sub

    Private Sub Zobrazit()
        Try
            ' A form opens only when the focused row has a KodObj. Show is modeless, so several
            ' detail forms can be open at once; setting fma to Nothing only drops the local
            ' reference.
            If Not M_Rozne.prazdna(gwObjD.GetFocusedRowCellValue(colKodObj)) Then
                Me.Cursor = Cursors.WaitCursor
                Dim fma As New F_ObjD
                fma.KodObj = gwObjD.GetFocusedRowCellValue(colKodObj)
                fma.StartPosition = FormStartPosition.CenterParent
                fma.Show()
                fma = Nothing
            End If


        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub vpAjMedziSpol_CheckedChanged(sender As Object, e As EventArgs) Handles vpAjMedziSpol.CheckedChanged
        Obnovit()
    End Sub

    Private Sub _RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gwObjD.RowCellStyle
        Try

            Dim View As GridView = CType(sender, GridView)
            Dim celd As Integer = 0


            ' IsDataRow excludes group and other non-data rows. And does not short-circuit, so
            ' both sides are always evaluated. The comparison with zero is late-bound on the
            ' cell's Object value.
            If View.IsDataRow(e.RowHandle) And e.Column.Name = "colHrubaMarza" Then
                If Not M_Rozne.prazdna(e.CellValue) Then
                    If e.CellValue < 0 Then
                        e.Appearance.ForeColor = Color.White
                        e.Appearance.BackColor = Color.OrangeRed
                    End If
                End If
            End If


        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub


    Private Sub vpIbaDodane_CheckedChanged(sender As Object, e As EventArgs) Handles vpIbaDodane.CheckedChanged
        ' Checking the box sets the delivery year to the server's current year and enables the
        ' year and month filters. Unchecking clears both and disables them, so their fragments
        ' leave the query before Obnovit reloads.
        If vpIbaDodane.Checked Then
            vpRokDodania.EditValue = M_Rozne.datetime_server.Year
            vpRokDodania.Enabled = True
            vpMesDodFa.Enabled = True
        Else
            vpRokDodania.EditValue = Nothing
            vpRokDodania.Enabled = False
            vpMesDodFa.EditValue = Nothing
            vpMesDodFa.Enabled = False
        End If
        Obnovit()
    End Sub

    Private Sub vpMesDodFa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles vpMesDodFa.SelectedIndexChanged
        Obnovit()
    End Sub

    ''' <summary>
    ''' This runs for each footer cell as it is drawn and stores the summary value by field name, so
    ''' the three fields are updated whenever the footer is repainted.
    ''' </summary>
    Private Sub gwObjD_CustomDrawFooterCell(sender As Object, e As FooterCellCustomDrawEventArgs) Handles gwObjD.CustomDrawFooterCell
        If e.Info.SummaryItem.FieldName = "SumPrijemky" Then
            SumPrij = e.Info.SummaryItem.SummaryValue
        End If
        If e.Info.SummaryItem.FieldName = "FaSpoluBezDPH" Then
            SumFakt = e.Info.SummaryItem.SummaryValue
        End If
        If e.Info.SummaryItem.FieldName = "HodinyOper" Then
            SumHodin = e.Info.SummaryItem.SummaryValue
        End If
    End Sub
End Class
