' Event handlers of the firm form that validate the persons grid, open contact and file dialogs,
' and refresh the contacts grid. Buttons and bar menu items call the same private routines, so
' each entry point runs the same checks. Before a contact dialog opens, the form is checked with
' kontrola and saved with uloz, and nothing opens when either returns -1. All three grids share
' one popup menu handler, one row style handler and one key handler, and most routines report
' exceptions through zobr_chybu with the current method's name prefixed.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Partial Public Class F_Firma
    Inherits DevExpress.XtraEditors.XtraForm

    Private ds As New DataSet

    ''' <summary>
    ''' A row whose Priezvisko value prazdna reports as empty is rejected with e.Valid = False, and
    ''' the cell gets an error marker. Otherwise any earlier marker is cleared by passing an empty
    ''' message. The column and the value are read from the view that raised the event.
    ''' </summary>
    Private Sub gwOsoby_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles gwOsoby.ValidateRow
        Try
            Dim v As GridView = CType(sender, GridView)
            Dim column = v.Columns("Priezvisko")
            Dim value = v.GetRowCellValue(e.RowHandle, "Priezvisko")

            ' This runs before the emptiness check, so the flag is reset even when the row is then
            ' rejected.
            gwOsoby.SetFocusedRowCellValue(colVymazane, False)              ' aby som nevypekal chybu pre zruseny (hard delete) zaznam

            If prazdna(value) Then
                e.Valid = False
                v.SetColumnError(column, "Nesmie byť prázdne")
            Else
                v.SetColumnError(column, "")
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' With NoAction the grid shows no message box of its own for a row rejected in ValidateRow.
    ''' The user stays on the row and sees only the column error marker.
    ''' </summary>
    Private Sub gwOsoby_InvalidRowException(sender As Object, e As InvalidRowExceptionEventArgs) Handles gwOsoby.InvalidRowException
        e.ExceptionMode = ExceptionMode.NoAction
    End Sub

#Region "Menu"

    Private Sub btmZmazatOsobu_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazatOsobu.ItemClick
        DelOsoba()
    End Sub

    Private Sub btnPridatKont_Click(sender As Object, e As EventArgs) Handles btnPridatKont.Click
        PridatKont()
    End Sub

    ''' <summary>
    ''' The firm is saved first, so the contact dialog gets an existing _KodFirmy. The dialog is
    ''' modal, so the Finally block restores the cursor only after it closes.
    ''' </summary>
    Private Sub PridatKont()
        Try
            Me.Cursor = Cursors.WaitCursor
            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If uloz() = -1 Then
                Exit Sub
            End If
            ' n = 1 is paired with KodFirmy here, while ZobrazitKont passes n = 0 with a KodKont.
            Dim f As New F_FirmaKontakt(Me) With {.n = 1, .KodFirmy = _KodFirmy}
            f.StartPosition = FormStartPosition.CenterParent
            f.ShowDialog()
            f = Nothing

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnZobrKont_Click(sender As Object, e As EventArgs) Handles btnZobrKont.Click
        ZobrazitKont()
    End Sub

    Private Sub ZobrazitKont()
        Try
            ' Nothing happens when the focused contact row has no KodKont value.
            If Not prazdna(gwKontakty.GetFocusedRowCellValue(colKodKont)) Then
                Me.Cursor = Cursors.WaitCursor
                If kontrola() = -1 Then
                    XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                If uloz() = -1 Then
                    Exit Sub
                End If
                ' Pending edits in the firm and person binding sources are committed after the
                ' save and before the modal dialog opens.
                T_FirmyBindingSource.EndEdit()
                BS_T_Firmy_Osoby.EndEdit()
                Dim F As New F_FirmaKontakt(Me) With {.n = 0, .KodKont = gwKontakty.GetFocusedRowCellValue(colKodKont)}
                F.StartPosition = FormStartPosition.CenterParent
                F.ShowDialog()
                F = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnVymazatKont_Click(sender As Object, e As EventArgs) Handles btnVymazatKont.Click
        DelKont()
    End Sub

    Private Sub gwMat_PopupMenuShowing(ByVal sender As Object, ByVal e As PopupMenuShowingEventArgs) Handles gwOsoby.PopupMenuShowing, gwKontakty.PopupMenuShowing, gwSubory.PopupMenuShowing
        gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As RowStyleEventArgs) Handles gwKontakty.RowStyle, gwOsoby.RowStyle, gwSubory.RowStyle
        ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub GridControl2_KeyDown(sender As Object, e As KeyEventArgs) Handles grOsoby.KeyDown, grKontakty.KeyDown, grSubory.KeyDown
        grid_KeyDown(sender, e)
    End Sub

    Private Sub btmVyberPodlaStlpcaOsoba_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVyberPodlaStlpcaOsoba.ItemClick
        VybPodmPodlaSlpca(gwOsoby)
    End Sub

    Private Sub btmVyberPodlaStlpcaKont_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmVyberPodlaStlpcaKont.ItemClick
        VybPodmPodlaSlpca(gwKontakty)
    End Sub

    Private Sub btmPridatKont_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmPridatKont.ItemClick
        PridatKont()
    End Sub

    Private Sub btmZobrKont_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZobrKont.ItemClick
        ZobrazitKont()
    End Sub

    Private Sub btmZmazatKont_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btmZmazatKont.ItemClick
        DelKont()
    End Sub
#End Region

    Private Sub ZdrojFirmyLookUpEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles ZdrojFirmyLookUpEdit.KeyDown
        Try
            If e.KeyCode = Keys.Delete Then
                ' sender is typed Object, so editvalue is set through late binding.
                sender.editvalue = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        End Try
    End Sub

#Region "Subory"

    Private Sub btnPridSubor_Click(sender As Object, e As EventArgs) Handles btnPridSubor.Click
        PridatSubPriamo()
    End Sub

    ''' <summary>
    ''' Attaching a file needs a saved firm. When _n is 1, the routine stops unless uloz returns
    ''' exactly 1. The file is added only if _n is 0 at the second check, and the files grid is
    ''' refreshed only when PridatKomplSubor returns 1.
    ''' </summary>
    Private Sub PridatSubPriamo()
        If _n = 1 Then
            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If uloz() <> 1 Then
                Exit Sub
            End If
        End If

        If _n = 0 Then
            If PridatKomplSubor(1, F_Main.LoginUser.KodUser, _KodFirmy, Nothing) = 1 Then
                ObnovitSubory()
            End If
        End If
    End Sub

    Private Sub btnStiahnutSub_Click(sender As Object, e As EventArgs) Handles btnStiahnutSub.Click
        StiahSubor()
    End Sub

#End Region

    ''' <summary>
    ''' Keeps the list form passed in as _NadrForm; the parameterless constructor leaves it unset.
    ''' </summary>
    Public Sub New(NadrForm As F_FirmyZoznam)
        InitializeComponent()
        _NadrForm = NadrForm
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Without KK, the row handle that was focused before LoadKontakty is reused, so a reload that
    ''' reorders rows can focus a different contact. With KK, the row whose KodKont equals KK is
    ''' looked up instead.
    ''' </summary>
    Public Sub ObnovitKontakty(Optional ByVal KK = Nothing)
        Try
            Dim focRow As Integer = gwKontakty.FocusedRowHandle
            LoadKontakty()
            If Not KK Is Nothing Then
                focRow = gwKontakty.LocateByValue("KodKont", KK)
            End If

            ' LocateByValue returns Integer.MinValue, the grid's invalid handle, when no row
            ' matches. In that case focus and selection are left as they are.
            If focRow <> Integer.MinValue Then
                gwKontakty.FocusedRowHandle = focRow
                ' Switching MultiSelect off and back on drops the previous selection, so after
                ' SelectRow only the focused row is selected.
                gwKontakty.OptionsSelection.MultiSelect = False
                gwKontakty.OptionsSelection.MultiSelect = True
                gwKontakty.Focus()
                gwKontakty.SelectRow(gwKontakty.FocusedRowHandle)
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        End Try
    End Sub

    Private Sub btnObnovitKont_Click(sender As Object, e As EventArgs) Handles btnObnovitKont.Click
        ObnovitKontakty()
    End Sub

    Private Sub btnOtvorZaznSubor_Click(sender As Object, e As EventArgs) Handles btnOtvorZaznSubor.Click
        ZobrazitZaznam()
    End Sub

    ''' <summary>
    ''' Show opens F_Subor without blocking, so the cursor returns to the default at once. Setting f
    ''' to Nothing only drops the local reference; the window stays open.
    ''' </summary>
    Private Sub ZobrazitZaznam()
        Try
            If Not prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) Then
                Me.Cursor = Cursors.WaitCursor
                Dim f As New F_Subor(Me, Nothing, Nothing, Nothing) With {.KODSubor = gwSubory.GetFocusedRowCellValue(colKodSubor)}
                f.StartPosition = FormStartPosition.CenterParent
                f.Show()
                f = Nothing
            End If

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbNewLine + vbNewLine + ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
