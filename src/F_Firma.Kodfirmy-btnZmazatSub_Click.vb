' Form showing one company record by its numeric key, together with its contacts and attached
' files. Load gives each table adapter its own connection and fills the lookup editors before
' load_data runs. LoadKontakty and LoadSubory each re-query one table of SQLDataDS for the current
' key. The file handlers act only on the focused row of the files grid, and only when its file key
' is not empty.
Partial Public Class F_Firma
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Kodfirmy As Integer
        Get
            Return _KodFirmy
        End Get
        Set(ByVal value As Integer)
            _KodFirmy = value
        End Set
    End Property

    Public Property n As Integer
        Get
            Return _n
        End Get

        Set(ByVal value As Integer)
            _n = value
        End Set
    End Property

    Private Sub F_Firma_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each adapter gets a separate new connection built from the configured connection
            ' string.
            Me.T_Firmy_KontaktyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.T_FirmyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.T_Firmy_OsobyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.V_SuboryTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.T_Firmy_TypFirmyTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)

            ' The shared code-list dataset fills the lookups before load_data, so loaded codes can
            ' show as readable values.
            M_Roletky.LookUpEdit_ZdrojFirmy(F_Main.CiselnikDS.DSCis, Me.ZdrojFirmyLookUpEdit)
            M_Roletky.LookUpEdit_Staty(F_Main.CiselnikDS.DSCis, Me.KodStatLookUpEdit)
            M_Roletky.GridLookUpUzivatelia(F_Main.CiselnikDS.DSCis, Me.KodVytGridLookUpEdit, Me.KodVytGridLookUpEditView, 0)

            M_Roletky.ciLookUpEdit_TitulOsoba(F_Main.CiselnikDS.DSCis, Me.ciTitlPred, 1)
            M_Roletky.ciLookUpEdit_TitulOsoba(F_Main.CiselnikDS.DSCis, Me.ciTitlZa, 2)
            M_Roletky.ciGridLookUpUzivatelia(F_Main.CiselnikDS.DSCis, Me.ciVytKont, 0)

            ' Unlike the other lookups, contact persons come from this form's own SQLDataDS.
            M_Roletky.ciGridLookUpFirmyOsoby(Me.SQLDataDS, Me.ciKontaktOsoby, 0)

            M_Roletky.ciLookUpEdit_TypKont(F_Main.CiselnikDS.DSCis, Me.ciTypKont, 0)

            load_data()
        Catch ex As Exception
            ' The error text is prefixed with the failing method's name.
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub LoadKontakty()
        Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
            ' Clearing first removes rows left from an earlier fill, so only rows for the current
            ' key remain.
            Me.SQLDataDS.T_Firmy_Kontakty.Clear()
            conn.Open()
            Dim SQLstr As String
            SQLstr = "SELECT * from T_Firmy_Kontakty where KODFirmy = @KodFirmy"
            Dim da = New SqlClient.SqlDataAdapter(SQLstr, conn)
            da.SelectCommand.Parameters.AddWithValue("@KodFirmy", Kodfirmy)
            da.Fill(Me.SQLDataDS, "T_Firmy_Kontakty")
            conn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the focused file in an F_Subor form owned by this form.
    ''' </summary>
    Private Sub ZobrazitZaznamSub()
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                Cursor = Cursors.WaitCursor
                Dim F As New F_Subor(Me, Nothing, Nothing, Nothing)
                F.KODSubor = gwSubory.GetFocusedRowCellValue(colKodSubor)
                F.StartPosition = FormStartPosition.CenterParent
                ' Show is non-modal and returns at once, so Finally restores the cursor while the
                ' new form stays open.
                F.Show()
                F = Nothing
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadSubory()
        Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
            Me.SQLDataDS.V_Subory.Clear()
            conn.Open()
            Dim SQLstr As String
            SQLstr = "SELECT * from V_Subory where Kodfirmy = @KodFirmy"
            Dim da = New SqlClient.SqlDataAdapter(SQLstr, conn)
            ' The backing field holds the same value as Kodfirmy.
            da.SelectCommand.Parameters.AddWithValue("@KodFirmy", _KodFirmy)
            da.Fill(Me.SQLDataDS, "V_Subory")
            conn.Close()
        End Using
    End Sub

    Public Sub ObnovitSubory()
        ' The focused handle is saved before the reload and restored after it. For example, with
        ' row 3 focused, row 3 is focused again once the rows are reloaded.
        Dim focRowHandle As Integer = gwSubory.FocusedRowHandle
        LoadSubory()
        gwSubory.FocusedRowHandle = focRowHandle
        ' Switching MultiSelect off and back on drops the previous selection, so SelectRow leaves
        ' only the restored row selected.
        gwSubory.OptionsSelection.MultiSelect = False
        gwSubory.OptionsSelection.MultiSelect = True
        gwSubory.Focus()
        gwSubory.SelectRow(gwSubory.FocusedRowHandle)
    End Sub

    Private Sub StiahSubor()

        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                ' Saves the focused row's file through M_Subory.UlozAko.
                M_Subory.UlozAko(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnCopyClip_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyClip.Click
        Try
            If prazdna(gwSubory.GetFocusedRowCellValue(colKodSubor)) = False Then
                ' Copies the focused row's file to the clipboard through M_Subory.
                M_Subory.UlozDoClipBoardu(gwSubory.GetFocusedRowCellValue(colKodSubor))
            End If
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnZmazatSub_Click(sender As System.Object, e As System.EventArgs) Handles btnZmazatSub.Click
        ' The delete work is done in ZmazatSub.
        ZmazatSub()
    End Sub

End Class
