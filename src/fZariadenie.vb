''' <summary>
''' Karta zariadenia, opened from fZariadenia. n = 1 adds a new device, otherwise the row whose key
''' is in kodZariadenia is loaded. After a save the list in fZariadenia is reloaded on this device.
''' </summary>
Public Class fZariadenie

    ''' <summary>
    ''' This is the list form that opened the card. uloz calls its Obnovit with the saved key, so
    ''' the constructor must be given it.
    ''' </summary>
    Private _fZariadenia As fZariadenia
    Public Property n As Integer
    Public Property kodZariadenia As Long

    Public Sub New(ByVal fParent As fZariadenia)
        InitializeComponent()
        _fZariadenia = fParent
    End Sub

    Private Sub fZariadenie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            T_ZariadeniaTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            mLookUpEdit.ConfigureLookUpEdit(eKategoria, F_Main.ParamProg.DSCis, "T_Cis_KategorieZariadeni", "kodKategoriaZariadenia", "kategoriaZariadenia", Nothing, "[kategoriaZariadenia]", Nothing, True, "", 20, False)
            mLookUpEdit.ConfigureLookUpEdit(eStav, F_Main.ParamProg.DSCis, "T_Cis_StavyZariadenia", "kodStavZariadenia", "stavZariadenia", Nothing, "[stavZariadenia]", Nothing, True, "", 20, False)

            ' Companies are read into T_Firmy before GridLookUpFirmy binds the customer picker to
            ' SQLDataDS, so the picker has its rows when the device is loaded.
            Using Connection As New SqlClient.SqlConnection(My.Settings.ConnString)
                Dim adapter As New SqlClient.SqlDataAdapter("SELECT * from T_Firmy ", Connection)
                adapter.Fill(SQLDataDS, "T_Firmy")
            End Using
            M_Roletky.GridLookUpFirmy(SQLDataDS, eZakaznik, gwZakaznik, 0)

            ' The device row is loaded last, after both lookups and the customer picker have their
            ' lists, so the bound editors can show its keys as names.
            load_data()
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub load_data()
        If n = 1 Then
            ' The new row gets its creator and creation time here. The time comes from
            ' M_Rozne.datetime_server rather than the local clock.
            T_ZariadeniaBindingSource.AddNew()
            T_ZariadeniaBindingSource.Current("kodVyt") = F_Main.LoginUser.KodUser
            T_ZariadeniaBindingSource.Current("datVyt") = M_Rozne.datetime_server()
            Me.Text = "Nové zariadenie"
        Else
            Using Connection As New SqlClient.SqlConnection(My.Settings.ConnString)
                Dim adapter As New SqlClient.SqlDataAdapter("SELECT * from T_Zariadenia where kodZariadenia = @kodZariadenia", Connection)
                adapter.SelectCommand.Parameters.AddWithValue("@kodZariadenia", kodZariadenia)
                ' If no device has this key, the table stays empty, Current is Nothing, and the
                ' title line throws. The Load handler then shows the error.
                adapter.Fill(SQLDataDS, "T_Zariadenia")
            End Using
            Me.Text = "Zariadenie: " & T_ZariadeniaBindingSource.Current("typZariadenia").ToString & "  (" & kodZariadenia & ")"
        End If
        ' ResetBindings(False) makes the bound editors reread the current row, which is the one
        ' just added or filled.
        T_ZariadeniaBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Only the serial number is required. The function returns -1 and marks the editor when it is
    ''' empty, and returns 1 and clears the mark otherwise.
    ''' </summary>
    Private Function kontrola() As Integer
        If M_Rozne.prazdna(eSerioveCislo.EditValue) Then
            DxErrorProvider1.SetError(eSerioveCislo, "Vyplňte.")
            Return -1
        End If
        DxErrorProvider1.SetError(eSerioveCislo, "")
        Return 1
    End Function

    Private Function uloz() As Integer
        Try
            ' Validate pushes the focused editor's pending value into the row, and EndEdit commits
            ' the row. Both must run before Update writes the insert or change to T_Zariadenia.
            Me.Validate()
            T_ZariadeniaBindingSource.EndEdit()
            T_ZariadeniaTableAdapter.Update(SQLDataDS.T_Zariadenia)
            kodZariadenia = T_ZariadeniaBindingSource.Current("kodZariadenia")
            ' From here on the card counts as an existing device, so the key read back from the
            ' current row identifies it.
            n = 0
            _fZariadenia.Obnovit(kodZariadenia)
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try
    End Function

    Private Sub BT_ok_Click(sender As Object, e As EventArgs) Handles BT_ok.Click
        If kontrola() = -1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The card closes only after a successful save. On failure the error has been shown and
        ' the entered data stays open for correction.
        If uloz() = 1 Then Me.Close()
    End Sub

    Private Sub BT_storno_Click(sender As Object, e As EventArgs) Handles BT_storno.Click
        Me.Close()
    End Sub

    Private Sub fZariadenie_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            T_ZariadeniaBindingSource.EndEdit()
        Catch ex As Exception
            ' A new row without its required serial number cannot be ended; it is dropped below.
        End Try
        ' After a successful save, Update has accepted the changes, so HasChanges is false and
        ' closing asks nothing. Answering No keeps the form open, and Yes closes it without
        ' saving.
        If SQLDataDS.HasChanges Then
            If DevExpress.XtraEditors.XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

End Class
