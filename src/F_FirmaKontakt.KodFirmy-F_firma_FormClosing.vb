' Loads one company contact record into a bound form, either as a new row or as an existing row
' fetched by KodKont, together with its related lookups, company, people and file lists. Load sets
' up the lookup editors and the adapter connection, then calls load_data, which picks the insert
' or update path by n and then loads the dependent lists. The KodFirmy change handler and the two
' loading flags stay inactive until loading ends. Closing commits pending edits and asks before
' discarding changes.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class F_FirmaKontakt
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared without As, so it is Object; load_data reads and writes its backing field _KodFirmy
    ''' directly.
    ''' </summary>
    Public Property KodFirmy
    Public Property KodKont As Integer
    ''' <summary>
    ''' 1 adds and defaults a new row, 0 reloads the row matching KodKont; any other value skips
    ''' both branches but still runs the Load calls and reads Current("KodKont").
    ''' </summary>
    Public Property n As Integer 'premenna na insert alebo update


    Private Sub F_FirmaKontakt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Detached so populating and binding eKodFirmy does not fire its change handler; it is
            ' re-attached only if nothing before it throws.
            RemoveHandler eKodFirmy.EditValueChanged, AddressOf eKodFirmy_EditValueChanged

            NastavEditorPopisu()
            ZabezpecStlpecPopisRtf()

            M_Roletky.GridLookUpUzivatelia(F_Main.CiselnikDS.DSCis, KodVytGridLookUpEdit, KodVytGridLookUpEditView, 0) 'roletka vytvoril
            M_Roletky.GridLookUpUzivatelia(F_Main.CiselnikDS.DSCis, KontaktKtoGridLookUpEdit, KontaktKtoGridLookUpEditView, 0) 'roletka kontaktoval
            M_Roletky.LookUpEdit_TypKont(F_Main.CiselnikDS.DSCis, KodTypKontLookUpEdit)

            'otvorenie connection v nastaveniach
            Me.T_Firmy_KontaktyTableAdapter.Connection = New System.Data.SqlClient.SqlConnection(My.Settings.ConnString)

            M_Roletky.GridLookUpFirmyOsoby(Me.SQLDataDS, KodOsobyGridLookUpEdit, KodOsobyGridLookUpEditView, 0) 'prepojena roletka
            M_Roletky.GridLookUpFirmy(Me.SQLDataDS, eKodFirmy, gwKodFirmy, 0)

            ' Runs after the lookups are filled, so bound editors already have their lists when
            ' the record arrives.
            load_data()

            NacitajFormatovanyPopis()
            NacitajCasAPredstih()

            ' Cleared only after the data and description loaders finish, so anything reading
            ' these flags during those calls still sees loading in progress.
            NacitavamData = False
            NacitavamPopis = False

            NastavDostupnostPripomienky()

            AddHandler eKodFirmy.EditValueChanged, AddressOf eKodFirmy_EditValueChanged

        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            SqlConnection.ClearAllPools()
        End Try
    End Sub


    Private Sub LoadSubory()

        Using Spojenie As New SqlConnection(My.Settings.ConnString)

            Me.SQLDataDS.V_Subory.Clear()
            Spojenie.Open()
            ' The table is cleared first, so only files for the current KodKont remain after the
            ' fill.
            Dim dsUDA = New SqlClient.SqlDataAdapter("SELECT * from V_Subory where KodKontakt = " & KodKont, Spojenie)
            dsUDA.Fill(Me.SQLDataDS, "V_Subory")
            Spojenie.Close()

        End Using
    End Sub

    Private Sub load_data()
        Try

            'do bindingsource sa nahra prislusny zaznam z tabulky Kontakty

            If n = 1 Then
                ' A new row is added and given defaults: the current user as both creator and
                ' contact person, and server time as creation time.
                Me.T_Firmy_KontaktyBindingSource.AddNew()
                Me.T_Firmy_KontaktyBindingSource.Current("KodVyt") = F_login.P_user_kod
                Me.T_Firmy_KontaktyBindingSource.Current("DatVyt") = datetime_server()
                ' An empty KodFirmy becomes DBNull so the column gets no value.
                Me.T_Firmy_KontaktyBindingSource.Current("KodFirmy") = IIf(prazdna(_KodFirmy), DBNull.Value, _KodFirmy)
                Me.T_Firmy_KontaktyBindingSource.Current("Ukoncene") = False
                Me.T_Firmy_KontaktyBindingSource.Current("Pripominat") = False
                Me.T_Firmy_KontaktyBindingSource.Current("KontaktKto") = F_login.P_user_kod 'aktualny uzivatel

                Me.T_Firmy_KontaktyBindingSource.ResetBindings(False)
                ' Committing the new row leaves the dataset with changes, so closing without
                ' saving triggers the confirmation prompt.
                Me.T_Firmy_KontaktyBindingSource.EndEdit()
            ElseIf n = 0 Then
                Using Spojenie As New SqlConnection(My.Settings.ConnString)

                    Me.SQLDataDS.T_Firmy_Kontakty.Clear()
                    Spojenie.Open()
                    Dim dsUDA = New SqlClient.SqlDataAdapter("SELECT * from T_Firmy_Kontakty where KodKont = " & KodKont, Spojenie)
                    dsUDA.Fill(Me.SQLDataDS, "T_Firmy_Kontakty")
                    Spojenie.Close()

                End Using

                ' Syncs _KodFirmy with the company stored on the loaded row, clearing it when the
                ' row has none.
                If Not prazdna(T_Firmy_KontaktyBindingSource.Current("KodFirmy")) Then
                    _KodFirmy = T_Firmy_KontaktyBindingSource.Current("KodFirmy")
                Else
                    _KodFirmy = Nothing
                End If
            End If

            LoadFirmy() 'nacitanie udajov firmy
            LoadOsoby()
            ' LoadSubory runs before KodKont is read back below, so for a new row it still uses
            ' the incoming KodKont value.
            LoadSubory()

            KodKont = T_Firmy_KontaktyBindingSource.Current("KodKont")

        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            SqlConnection.ClearAllPools()
        End Try

    End Sub


    Private Sub BT_storno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_storno.Click
        Try

            Me.Close()

        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub F_firma_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Ends the edit first so values still held in editors count toward HasChanges.
            Me.T_Firmy_KontaktyBindingSource.EndEdit()

            If Me.SQLDataDS.HasChanges Or FormatovanyPopisZmeneny Then

                ' Answering No cancels closing; Yes closes and drops unsaved changes.
                If DevExpress.XtraEditors.XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then e.Cancel = True
            End If
        Catch ex As Exception
            zobr_chybu(MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

End Class
