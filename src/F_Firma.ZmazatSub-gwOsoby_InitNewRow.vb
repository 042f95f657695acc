' Edits one company record on a DevExpress form: loading it with its persons, contacts, company
' types and attached files, checking it, saving it back, and adding, opening or deleting files.
' load_data either adds a blank row (n = 1) or fills T_Firmy and T_Firmy_Osoby for Kodfirmy (n =
' 0), then runs LoadTypyFirmy, LoadSubory and LoadKontakty. uloz pushes pending edits into
' SQLDataDS and updates T_Firmy before the child tables, because the company key is read back from
' the saved row. When n is 1, akt_kod_firmy copies that key into every child row before those
' tables are written. SQLDataDS, ds, _KodFirmy and n are shared by all these methods, and each
' handler reports errors through zobr_chybu instead of rethrowing.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Partial Public Class F_Firma
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub ZmazatSub()
        Try
            ' An empty key means no file row is focused, so the method leaves before asking
            ' anything or deleting.
            If M_Rozne.prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = True Then Exit Sub
            If XtraMessageBox.Show("Zmazať súbor? Zmazanie je nevratné.", "Upozornenie.",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

            ' A row without a file name has only its T_Subory record, which is deleted directly.
            ' Otherwise M_Subory.ZmazatSubor must return 1 first; any other result leaves the
            ' record in place.
            If M_Rozne.prazdna(gwSubory.GetFocusedRowCellValue(colNazovSuboru)) = True Then
                M_Rozne.DeleteZazn("T_Subory", "KodSubor = " & gwSubory.GetFocusedRowCellValue(colKodSubor), False)
            Else
                If M_Subory.ZmazatSubor(gwSubory.GetFocusedRowCellValue(colKodSubor), False) <> 1 Then Exit Sub
                M_Rozne.DeleteZazn("T_Subory", "KodSubor = " & gwSubory.GetFocusedRowCellValue(colKodSubor), False)
            End If

            ' Reloads the file grid so the deleted row disappears.
            ObnovitSubory()

        Catch ex As Exception
            ' The method name and the full exception text go to zobr_chybu; the other handlers
            ' here follow the same pattern.
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub grSubory_DragDrop(ByVal sender As Object, ByVal e As Windows.Forms.DragEventArgs) Handles grSubory.DragDrop
        Try
            Dim FullName As String
            Dim files() As String
            Dim file As String

            ' When _n is 1, kontrola and uloz run before any file is handled. A failed check, or a
            ' save not returning 1, ends the drop with no file added.
            If _n = 1 Then

                If kontrola() = -1 Then
                    XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                If uloz() <> 1 Then Exit Sub

            End If


            ' FileDrop data is an array of paths. Each path is made absolute and attached under
            ' the logged-in user's key and _KodFirmy, so the key must already be set here.
            files = e.Data.GetData(DataFormats.FileDrop)
            For Each file In files
                FullName = System.IO.Path.GetFullPath(file)
                M_Subory.PridatKomplSuborDragDrop(1, F_Main.LoginUser.KodUser, _KodFirmy, FullName, Nothing)
            Next


            ' The grid is reloaded once, after all dropped files are added.
            ObnovitSubory()

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub gwSubory_DoubleClick(sender As Object, e As EventArgs) Handles gwSubory.DoubleClick
        Try
            Dim gv As GridView = gwSubory
            ' The screen mouse position is converted to grid client coordinates so CalcHitInfo can
            ' test it. Double clicks on headers, empty space or the filter row do not open
            ' anything.
            Dim mouse As Point = gv.GridControl.PointToClient(Control.MousePosition)
            Dim info As GridHitInfo = gv.CalcHitInfo(mouse)
            If info.InRowCell = True And gv.IsFilterRow(info.RowHandle) = False Then
                OtvSubor()
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub grSubory_DragEnter(ByVal sender As Object, ByVal e As Windows.Forms.DragEventArgs) Handles grSubory.DragEnter
        Try
            ' Only file lists get the Copy effect; other data leaves Effect unchanged.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnOtvSubor_Click(sender As Object, e As EventArgs) Handles btnOtvSubor.Click
        ' This button calls ZobrazitZaznamSub, while a double click on the grid calls OtvSubor.
        ZobrazitZaznamSub()
    End Sub

    Private Sub OtvSubor()
        Try
            ' The file opens only when a file row is focused. FlushMemory in Finally runs whether
            ' opening succeeds or throws.
            If M_Rozne.prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                Call M_Subory.OpenSubor(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            mem.FlushMemory()
        End Try
    End Sub

    Private Sub F_firma_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        mem.FlushMemory()
    End Sub

    Private Sub GW_Adr_DoubleClick(sender As Object, e As EventArgs) Handles gwKontakty.DoubleClick
        Try
            ' Unlike the file grid handler, the view is taken from sender.
            Dim gv As GridView = sender
            Dim mouse As Point = gv.GridControl.PointToClient(Control.MousePosition)
            Dim info As GridHitInfo = gv.CalcHitInfo(mouse)
            If info.InRowCell = True And gv.IsFilterRow(info.RowHandle) = False Then
                ZobrazitKont()
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub LoadTypyFirmy()
        Try
            ' First builds the full list of company types with an Oznac flag from
            ' dbo.FirmaTypFirmyExist(_KodFirmy, KodTypFirmy) and fills it into ds as
            ' "T_Cis_TypFirmy". It then loads this company's link rows into
            ' SQLDataDS.T_Firmy_TypFirmy, which akt_typy_firma edits and uloz saves.
            Using spojenie As New SqlConnection(My.Settings.ConnString)
                spojenie.Open()

                Dim A As String = "SELECT dbo.FirmaTypFirmyExist(" & _KodFirmy & ",KodTypFirmy) as Oznac, TypFirmy,KodTypFirmy "
                A += " FROM T_Cis_TypyFirmy "
                Dim vypisadapter = New SqlDataAdapter(A, spojenie)

                vypisadapter.Fill(ds, "T_Cis_TypFirmy")
                spojenie.Close()

                ' GW_typy shows the flag list through BS_typ_firma, so ticking Oznac changes ds,
                ' not the link table.
                BS_typ_firma.DataSource = ds
                BS_typ_firma.DataMember = "T_Cis_TypFirmy"
                ' Auto width is turned off so the BestFit widths of the two columns are kept.
                GW_typy.OptionsView.ColumnAutoWidth = False
                GW_typy.Columns("TypFirmy").BestFit()
                GW_typy.Columns("Oznac").BestFit()

                ' The same connection is reopened because it was closed after the first fill.
                spojenie.Open()
                Dim a3 As New SqlDataAdapter("SELECT * from T_Firmy_TypFirmy where KODFirmy = " & Kodfirmy, spojenie)
                a3.Fill(Me.SQLDataDS, "T_Firmy_TypFirmy")
                spojenie.Close()

            End Using
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Runs after every call, success or failure, and empties all connection pools.
            SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub load_data()
        Try

            ' For n = 1, a new T_Firmy row gets the creator code, server time and Vymazane =
            ' False, and ResetBindings(False) shows these in the bound editors. For n = 0, the
            ' company and its persons are reloaded by Kodfirmy. Any other n loads neither.
            If n = 1 Then

                T_FirmyBindingSource.AddNew()
                T_FirmyBindingSource.Current("KodVyt") = F_login.P_user_kod
                T_FirmyBindingSource.Current("DatVyt") = M_Rozne.datetime_server()
                T_FirmyBindingSource.Current("Vymazane") = False
                T_FirmyBindingSource.ResetBindings(False)

            ElseIf n = 0 Then

                Using spojenie2 As New SqlConnection(My.Settings.ConnString)
                    ' Clearing before Fill leaves only this company's rows in the table.
                    SQLDataDS.T_Firmy.Clear()
                    spojenie2.Open()
                    Dim a1 As New SqlDataAdapter("SELECT * from T_Firmy where KODFirmy = " & Kodfirmy, spojenie2)
                    a1.Fill(Me.SQLDataDS, "T_Firmy")
                    spojenie2.Close()
                End Using


                Using spojenie2 As New SqlConnection(My.Settings.ConnString)
                    SQLDataDS.T_Firmy_Osoby.Clear()
                    spojenie2.Open()
                    Dim a2 As New SqlDataAdapter("SELECT * from T_Firmy_Osoby where KODFirmy = " & Kodfirmy, spojenie2)
                    a2.Fill(Me.SQLDataDS, "T_Firmy_Osoby")
                    spojenie2.Close()
                End Using

            End If

            ' The three sub-lists load for both new and existing companies.
            LoadTypyFirmy()
            LoadSubory()
            LoadKontakty()

            _KodFirmy = T_FirmyBindingSource.Current("KODfirmy")
            ' For example, name "Alfa" with code 12 gives the caption "Firma: Alfa  Kód firmy:
            ' 12".
            Text = "Firma: " & T_FirmyBindingSource.Current("NazovFirmy").ToString & "  Kód firmy: " & _KodFirmy

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub B_storno_Click(sender As Object, e As EventArgs) Handles BT_storno.Click
        Try
            Close()
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub F_firma_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' EndEdit commits edits still held in the editors into the dataset, so HasChanges also
            ' sees them. After a successful uloz the adapters have accepted the changes, so no
            ' prompt appears. Answering No cancels the close.
            T_FirmyBindingSource.EndEdit()
            BS_T_Firmy_Osoby.EndEdit()
            If SQLDataDS.HasChanges Then
                If XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub

    Private Sub B_ok_Click(sender As Object, e As EventArgs) Handles BT_ok.Click
        Try
            ' Finally restores the cursor even when validation fails and Exit Sub leaves early.
            Me.Cursor = Cursors.WaitCursor

            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The form closes only when uloz returns 1; otherwise it stays open with the edits
            ' intact.
            If uloz() = 1 Then Me.Close()

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function kontrola() As Integer
        Try
            Dim chyba As Integer = 0

            ' The company name is the only required field. Its error mark is set when the name is
            ' empty and cleared when it is filled.
            If prazdna(NazovFirmyTextEdit.EditValue) Then
                DxErrorProvider1.SetError(NazovFirmyTextEdit, "Vyplňte názov firmy.")
                chyba += 1
            Else
                DxErrorProvider1.SetError(NazovFirmyTextEdit, "")
            End If

            ' Returns -1 on any error, or if the check itself throws, and 1 otherwise.
            If chyba > 0 Then Return -1

            Return 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        End Try
    End Function

    Public Function uloz() As Integer
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Validate and the four EndEdit calls move pending edits into the dataset tables
            ' before any adapter runs.
            Me.Validate()
            T_FirmyBindingSource.EndEdit()
            BS_T_Firmy_Osoby.EndEdit()
            BS_typ_firma.EndEdit()
            TFirmyKontaktyBindingSource.EndEdit()

            T_FirmyTableAdapter.Update(SQLDataDS.T_Firmy)
            ' The key is read only after T_Firmy is updated, so a new company carries whatever
            ' value Update left in its row. That value is then used for the child tables.
            _KodFirmy = T_FirmyBindingSource.Current("KODfirmy")
            Text = "Firma: " & T_FirmyBindingSource.Current("NazovFirmy").ToString & "  Kód firmy: " & _KodFirmy

            ' Only for a new company are the child rows re-pointed, and always before their
            ' adapters write them.
            If n = 1 Then akt_kod_firmy()

            T_Firmy_OsobyTableAdapter.Update(SQLDataDS.T_Firmy_Osoby)
            T_Firmy_KontaktyTableAdapter.Update(SQLDataDS.T_Firmy_Kontakty)
            T_Firmy_TypFirmyTableAdapter.Update(SQLDataDS.T_Firmy_TypFirmy)


            ' The parent form is refreshed with the new company's key, or Nothing for an existing
            ' one. TopMost is held only during that call so this form stays in front.
            If _NadrForm IsNot Nothing Then

                TopMost = True
                If n = 1 Then
                    _NadrForm.Obnovit(_KodFirmy)
                Else
                    _NadrForm.Obnovit(Nothing)
                End If
                TopMost = False
            End If

            ' Setting n to 0 makes later saves treat the record as existing, so akt_kod_firmy is
            ' skipped.
            n = 0

            Return 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            ' Callers stop on any result other than 1.
            Return -1
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Private Sub akt_kod_firmy()
        Try
            ' Overwrites kodfirmy in every row of the three child tables with the current
            ' _KodFirmy.
            For Each rowData As DataRow In SQLDataDS.Tables("T_Firmy_Osoby").Rows
                rowData("kodfirmy") = _KodFirmy
            Next
            For Each rowData As DataRow In SQLDataDS.Tables("T_Firmy_Kontakty").Rows
                rowData("kodfirmy") = _KodFirmy
            Next
            For Each rowData As DataRow In SQLDataDS.Tables("T_Firmy_TypFirmy").Rows
                rowData("kodfirmy") = _KodFirmy
            Next

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub akt_typy_firma(sender As Object, e As CellValueChangedEventArgs) Handles GW_typy.CellValueChanged
        Try

            ' Any cell change reconciles the whole type list with the link table. A ticked type
            ' without a link gets a new row; an unticked type loses its first matching row. For
            ' example, type 3 ticked for company 12 with no row matching "KodTypFirmy=3 and
            ' kodfirmy = 12" adds the row (3, 12). Changes stay in the dataset until uloz.
            For Each val As DataRow In ds.Tables("T_Cis_TypFirmy").Rows
                If val("Oznac") = True Then
                    If SQLDataDS.T_Firmy_TypFirmy.Select("KodTypFirmy=" & val("KodTypFirmy") & " and kodfirmy = " & _KodFirmy).Length = 0 Then

                        Dim row As DataRow = SQLDataDS.T_Firmy_TypFirmy.NewRow
                        row("KodTypFirmy") = val("KodTypFirmy")
                        row("KodFirmy") = _KodFirmy
                        SQLDataDS.T_Firmy_TypFirmy.Rows.Add(row)
                    End If
                Else
                    ' Select skips rows already marked deleted, so ticking the type again adds a
                    ' fresh link row.
                    If SQLDataDS.T_Firmy_TypFirmy.Select("KodTypFirmy=" & val("KodTypFirmy") & " and kodfirmy = " & _KodFirmy).Length > 0 Then

                        Dim drow() As DataRow = SQLDataDS.T_Firmy_TypFirmy.Select("KodTypFirmy=" & val("KodTypFirmy") & " and kodfirmy = " & _KodFirmy)
                        If drow.Count > 0 Then drow(0).Delete()
                    End If
                End If
            Next

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub DelOsoba()
        ' DeleteSelectedRows removes rows through the grid's data source, not with a direct
        ' database delete like DelKont.
        If prazdna(gwOsoby.GetFocusedRowCellValue(colKODosoby)) = True Then Exit Sub
        If XtraMessageBox.Show("Chcete zmazať osobu? Zmazanie je nevratné.", "Upozornenie",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            gwOsoby.DeleteSelectedRows()
        End If

    End Sub

    Private Sub DelKont()
        ' The contact is deleted straight in the database, without waiting for uloz, and the list
        ' is then reloaded.
        If prazdna(gwKontakty.GetFocusedRowCellValue(colKodKont)) = True Then Exit Sub
        If XtraMessageBox.Show("Chcete zmazať kontakt? Zmazanie je nevratné.", "Upozornenie",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            M_Rozne.DeleteZazn("T_Firmy_Kontakty", "KodKont=" & gwKontakty.GetFocusedRowCellValue(colKodKont), False)
            ObnovitKontakty(Nothing)
        End If

    End Sub

    Private Sub gwOsoby_RowClick(sender As Object, e As RowClickEventArgs) Handles gwOsoby.RowClick
        Try
            Dim gv As GridView = gwOsoby
            Dim mouse As Point = gv.GridControl.PointToClient(Control.MousePosition)
            Dim info As GridHitInfo = gv.CalcHitInfo(mouse)
            ' The popup opens only for a right click on a data cell outside the filter row. The
            ' event args are cast to MouseEventArgs to read Button.
            If info.InRowCell = True And gv.IsFilterRow(info.RowHandle) = False And ((CType(e, System.Windows.Forms.MouseEventArgs)).Button = MouseButtons.Right) Then
                MenuR_Osoby.ShowPopup(Control.MousePosition)
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub gwKontakty_RowClick(sender As Object, e As RowClickEventArgs) Handles gwKontakty.RowClick
        Try
            Dim gv As GridView = gwKontakty
            Dim mouse As Point = gv.GridControl.PointToClient(Control.MousePosition)
            Dim info As GridHitInfo = gv.CalcHitInfo(mouse)
            ' Same test as for persons, but it opens the contacts menu.
            If info.InRowCell = True And gv.IsFilterRow(info.RowHandle) = False And ((CType(e, System.Windows.Forms.MouseEventArgs)).Button = MouseButtons.Right) Then
                MenuR_Kontakty.ShowPopup(Control.MousePosition)
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub gwOsoby_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles gwOsoby.InitNewRow
        ' A new person row gets Kodfirmy at once. For a new company, akt_kod_firmy overwrites it
        ' on the first save.
        gwOsoby.SetFocusedRowCellValue(colKODfirmy, Kodfirmy)
    End Sub

End Class
