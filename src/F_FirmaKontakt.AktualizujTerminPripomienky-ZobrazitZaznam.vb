' Keeps a company contact's reminder time in step with its date, time and lead choice, and manages
' the files attached to the contact in a grid. The reminder is computed from the editors and
' written straight into the current row's DatCasPripom column. File actions (open, download, copy,
' delete, add, drag and drop) go through M_Subory with the focused row's KodSubor. When _n is 1
' the contact is validated and saved before files are attached, so they can be tied to _KodKont.
' After each change ObnovitSubory reloads the grid and restores the focused row. Errors are caught
' and shown through zobr_chybu with the method name and the full exception text.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO

Partial Public Class F_FirmaKontakt
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The form starts with both loading flags set and all change flags cleared.
    ''' </summary>
    Dim NacitavamData As Boolean = True
    Dim AktualizujemDatum As Boolean = False
    Dim PripomienkaZmenena As Boolean = False
    Dim NacitavamPopis As Boolean = True 'riadi dianie vo formulari pri nacitani popisu kontaktu
    Dim FormatovanyPopisZmeneny As Boolean = False 'riadi dianie pri zmene formatovaneho popisu kontaktu

    ''' <summary>
    ''' Writes DatCasPripom only when reminding is checked, a date is filled in and a current
    ''' contact row exists. Otherwise the stored reminder is left as it was.
    ''' </summary>
    Private Sub AktualizujTerminPripomienky()
        Try
            ' The Then branch is empty, so the method exits unless both conditions hold.
            If PripominatCheckEdit.Checked = True AndAlso prazdna(DatumDateEdit.EditValue) = False Then
            Else
                Exit Sub
            End If
            If T_Firmy_KontaktyBindingSource.Current Is Nothing Then Exit Sub

            ' Pripomienka je zapnuta
            ' termin pripomienky je vypocitavany podla Datumu kontaktu a PredstihComboBoxEdit
            Dim pDatKont As Date = DatumDateEdit.EditValue
            Dim pDatCasPripom As Date

            ' With no time entered, the reminder goes to 06:00 on the contact day, whatever lead
            ' is chosen.
            If prazdna(CasKontaktuTimeEdit.EditValue) Then 'ak nie je vyplneny cas, pripomienka je na 6 rano
                pDatCasPripom = pDatKont.Date.AddHours(6)
            Else
                'naplna datCas pripomienky podla DatumKont a PredstihComboBoxEdit
                Select Case PredstihComboBoxEdit.EditValue.ToString
                    Case "1 hodinu vopred"
                        pDatCasPripom = pDatKont.AddHours(-1)
                    Case "2 hodiny vopred"
                        pDatCasPripom = pDatKont.AddHours(-2)
                    Case "4 hodiny vopred"
                        pDatCasPripom = pDatKont.AddHours(-4)
                    Case "1 deň vopred"
                        pDatCasPripom = pDatKont.AddDays(-1)
                    Case Else
                        Exit Sub
                End Select
            End If
            ' nastavenie hodnoty
            T_Firmy_KontaktyBindingSource.Current("DatCasPripom") = pDatCasPripom
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Keeps the calling company form in _F_Firma.
    ''' </summary>
    Sub New(ByVal NFF As F_Firma)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _F_Firma = NFF
    End Sub
    ''' <summary>
    ''' Keeps the calling contact list form in _F_FirmyKontaktyZoznam.
    ''' </summary>
    Sub New(ByVal NFK As F_FirmyKontaktyZoznam)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _F_FirmyKontaktyZoznam = NFK
    End Sub

    ''' <summary>
    ''' Cancels a change to the same value, so EditValueChanged and the reload of persons run only
    ''' on a real change.
    ''' </summary>
    Private Sub eKodFirmy_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles eKodFirmy.EditValueChanging
        If Object.Equals(e.NewValue, e.OldValue) Then e.Cancel = True
    End Sub

    Private Sub eKodFirmy_EditValueChanged(sender As Object, e As EventArgs) Handles eKodFirmy.EditValueChanged
        ' The company code is stored before LoadOsoby runs, so the reload uses the new company.
        _KodFirmy = eKodFirmy.EditValue
        LoadOsoby()
    End Sub

    ''' <summary>
    ''' Saves the focused row handle and puts it back after the reload. Switching MultiSelect off
    ''' and on again clears the old selection, so only the focused row ends up selected.
    ''' </summary>
    Sub ObnovitSubory()
        Dim uIndex As Integer = gwSubory.FocusedRowHandle
        LoadSubory()
        gwSubory.FocusedRowHandle = uIndex
        gwSubory.OptionsSelection.MultiSelect = False
        gwSubory.OptionsSelection.MultiSelect = True
        gwSubory.Focus()
        gwSubory.SelectRow(gwSubory.FocusedRowHandle)
    End Sub

    Private Sub StiahSubor()
        Try
            ' Nothing happens when no file row is focused.
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                M_Subory.UlozAko(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnCopyClip_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyClip.Click
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                M_Subory.UlozDoClipBoardu(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnZmazatSub_Click(sender As System.Object, e As System.EventArgs) Handles btnZmazatSub.Click
        ZmazatSub()
    End Sub
    Private Sub ZmazatSub()
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                ' Only an explicit No stops the delete.
                If XtraMessageBox.Show("Zmazať súbor? Zmazanie je nevratné.", "Upozornenie.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                ' A row with no file name has only its database record deleted. Otherwise
                ' ZmazatSubor must return 1 before the T_Subory row is removed. Any other result
                ' exits without refreshing the grid.
                If prazdna(gwSubory.GetFocusedRowCellValue(colNazovSuboru)) Then
                    M_Rozne.DeleteZazn("T_Subory", "KodSubor = " & CInt(gwSubory.GetFocusedRowCellValue(colKodSubor)), False)
                ElseIf M_Subory.ZmazatSubor(gwSubory.GetFocusedRowCellValue(colKodSubor), False) = 1 Then
                    M_Rozne.DeleteZazn("T_Subory", "KodSubor = " & CInt(gwSubory.GetFocusedRowCellValue(colKodSubor)), False)
                Else
                    Exit Sub
                End If
                ObnovitSubory()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
    Private Sub grSubory_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles grSubory.DragDrop
        Try
            'ak nemam KodMat 
            If _n = 1 Then
                If kontrola() = -1 Then
                    XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    If uloz() <> 1 Then Exit Sub
                End If
            End If
            ' Each dropped path is made absolute and added with type 2, the logged-in user's code
            ' and the contact key. The grid is refreshed once, after all files are added.
            Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
            Dim Subor As String

            For Each File As String In files
                Subor = Path.GetFullPath(File)
                M_Subory.PridatKomplSuborDragDrop(2, F_Main.LoginUser.KodUser, _KodKont, Subor, Nothing)
            Next
            ObnovitSubory()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub gwSubory_DoubleClick(sender As Object, e As System.EventArgs) Handles gwSubory.DoubleClick
        Try
            With gwSubory
                ' Hit-tests the mouse position, so a double-click on a header, on empty space or
                ' on the filter row does not open a file.
                Dim gwInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = .CalcHitInfo(.GridControl.PointToClient(Control.MousePosition))
                If gwInfo.InRowCell And Not .IsFilterRow(gwInfo.RowHandle) Then
                    OtvSubor()
                End If
            End With
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub grSubory_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles grSubory.DragEnter
        Try
            ' Only file drops get the Copy effect. Other data keeps no effect, so dropping it does
            ' not raise DragDrop.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnOtvSubor_Click(sender As System.Object, e As System.EventArgs) Handles btnOtvSubor.Click
        OtvSubor()
    End Sub
    Private Sub OtvSubor()
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                M_Subory.OpenSubor(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
            Exit Sub
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Finally runs even after the Exit Sub above, so memory is flushed on every path.
            mem.FlushMemory()
        End Try
    End Sub

    Private Sub btnPridSubor_Click(sender As System.Object, e As System.EventArgs) Handles btnPridSubor.Click
        PridatSubPriamo()
    End Sub
    Private Sub PridatSubPriamo()
        'ak nemam KodMat 
        If _n = 1 Then
            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                If uloz() <> 1 Then Exit Sub
            End If
        End If
        ' Files are added only when _n is 0. A result of 1 from PridatKomplSubor triggers the grid
        ' refresh.
        If _n = 0 Then
            If M_Subory.PridatKomplSubor(2, F_Main.LoginUser.KodUser, _KodKont, Nothing) = 1 Then
                ObnovitSubory()
            End If
        End If
    End Sub

    Private Sub btnStiahnutSub_Click(sender As System.Object, e As System.EventArgs) Handles btnStiahnutSub.Click
        StiahSubor()
    End Sub
    ''' <summary>
    ''' Popup menu, row style and key handling go to shared handlers in M_XtraGridView.
    ''' </summary>
    Private Sub gwMat_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwSubory.PopupMenuShowing
        M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub
    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwSubory.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub
    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles grSubory.KeyDown
        M_XtraGridView.grid_KeyDown(sender, e)
    End Sub
    Private Sub btnOtvorZaznSubor_Click(sender As System.Object, e As System.EventArgs) Handles btnOtvorZaznSubor.Click
        ZobrazitZaznam()
    End Sub
    Private Sub ZobrazitZaznam()
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                Me.Cursor = Cursors.WaitCursor
                ' The file form is shown modeless with this form passed in. Setting the variable
                ' to Nothing only drops the local reference, and the form stays open.
                Dim F_Subor As New F_Subor(Me, Nothing, Nothing, Nothing)
                F_Subor.KODSubor = gwSubory.GetFocusedRowCellValue(colKodSubor)
                F_Subor.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
                F_Subor.Show()
                F_Subor = Nothing
            End If
            Exit Sub
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' The wait cursor set above is reset in Finally, so it is restored on success, on
            ' early exit and on errors.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
