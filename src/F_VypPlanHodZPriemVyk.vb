' Shows an editable grid of coefficients loaded from the database, saves each edited row at once,
' and asks the user to confirm a recalculation. Confirming only sets a flag before the form
' closes, so the caller reads PrevedVyp afterwards.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.Reflection
Public Class F_VypPlanHodZPriemVyk

    'ak je 1 tak sa ma prevest vypocet.
    Private _PrevedVyp As Integer = 0
    ''' <summary>
    ''' The Integer flag is converted on read, so callers get "1" after confirmation and "0"
    ''' otherwise.
    ''' </summary>
    Public ReadOnly Property PrevedVyp As String
        Get
            Return _PrevedVyp
        End Get
    End Property

    Private Sub F_KoefZavOdPriemVyk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter gets a fresh connection from the settings before Fill, and Update later
        ' reuses it.
        Me.T_KoefZavOdPriemVykonovTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
        Me.T_KoefZavOdPriemVykonovTableAdapter.Fill(Me.SQLDataDS.T_KoefZavOdPriemVykonov)

    End Sub

    Private Sub gwKoef_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gwKoef.RowUpdated
        Me.uloz()
    End Sub
    ''' <summary>
    ''' Data = *1 ak sa uloz
    '''       = *-1 ak chyba
    '''        *0 - nepouziva sa
    ''' </summary>
    Public Function uloz() As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Validate and EndEdit commit the pending editor value and the current row to the
            ' dataset, else Update would miss the last change.
            Me.Validate()

            Me.TKoefZavOdPriemVykonovBindingSource.EndEdit()
            Me.T_KoefZavOdPriemVykonovTableAdapter.Update(Me.SQLDataDS)
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
            ' Errors are shown with the method name; the RowUpdated handler ignores this -1.
            Return -1
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Private Sub btnVypocitaj_Click(sender As Object, e As EventArgs) Handles btnVypocitaj.Click
        If XtraMessageBox.Show("Dôjde k prepisu plánovaných hodín pre všetky označené riadky. Určite chcete pokračovať?", "Upozornenie.", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            _PrevedVyp = 1
        End If
        ' Closes whatever the answer; on No the flag stays 0.
        Me.Close()
    End Sub

    Private Sub ZmenaStyluGW(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gwKoef.RowStyle
        M_XtraGridView.ZmenaStyluAutoFind(sender, e)
    End Sub

    Private Sub gwKoef_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gwKoef.PopupMenuShowing
        Call M_XtraGridView.gridview_PopupMenuShowing(sender, e)
    End Sub

    Private Sub grKoef_KeyDown(sender As Object, e As KeyEventArgs) Handles grKoef.KeyDown
        Call M_XtraGridView.grid_KeyDown(sender, e)
    End Sub

End Class
