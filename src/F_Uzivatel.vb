''' <summary>
''' Edits one user record, either a new one or an existing one, in a dialog bound to the
''' T_Uzivatelia table of SQLDataDS. The property n picks the mode. When n is 1, load_data adds a
''' row with default values. Otherwise it fills the dataset with the row whose key is KodUziv, so
''' the caller must set both properties before the form loads. On OK, kontrola checks the required
''' editors and uloz writes every dataset change through TableAdapterManager. After a save, uloz
''' reads the key back and sets n to 0, so later saves treat the row as existing. On close, the user
''' is asked before unsaved changes are lost.
''' </summary>
Public Class F_Uzivatel
    Private _KodUziv As Integer
    Private _n As Integer
    Public Property KodUziv() As Integer
        Get
            Return _KodUziv
        End Get
        Set(ByVal value As Integer)
            _KodUziv = value
        End Set
    End Property
    Public Property n() As Integer
        Get
            Return _n
        End Get
        Set(ByVal value As Integer)
            _n = value
        End Set
    End Property


#Region "Zakladnne nastavenia formulara"


    'GridLookUp Uzivatelia
    '*********************
    Private Sub F_Uzivatel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each access editor gets the same three-level list (0, 1, 2) before load_data binds
            ' values. The defaults of 0 set for a new row therefore show as "žiaden".
            PristupZdroj(PristTrzbyLookUpEdit)
            PristupZdroj(PristVyrobaLookUpEdit)
            PristupZdroj(PristObjLookUpEdit)
            PristupZdroj(ePristUctDenik)
            ' Fills the eVyt lookup from the program's DSCis dataset so the creator code can be
            ' shown against the user list.
            M_Roletky.GridLookUpUzivatelia(F_Main.ParamProg.DSCis, eVyt, gwVyt, 0)

            load_data()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub


    Private Sub load_data()
        Try
            'load_data
            '*********
            T_UzivateliaTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
            ' With n = 1 the new row starts with no access, is active, is not an admin and has
            ' auto import off. The creator is the logged-in user and the creation time comes from
            ' the server.
            If n = 1 Then
                Me.T_UzivateliaBindingSource.AddNew()
                Me.T_UzivateliaBindingSource.Current("Vyt") = F_login.P_user_kod
                Me.T_UzivateliaBindingSource.Current("DatVyt") = M_Rozne.datetime_server()
                Me.T_UzivateliaBindingSource.Current("PristProgram") = False
                Me.T_UzivateliaBindingSource.Current("PristVyroba") = 0
                Me.T_UzivateliaBindingSource.Current("PristTrzby") = 0
                Me.T_UzivateliaBindingSource.Current("PristObj") = 0
                Me.T_UzivateliaBindingSource.Current("PristUctDennik") = 0
                Me.T_UzivateliaBindingSource.Current("Admin") = False
                Me.T_UzivateliaBindingSource.Current("Aktiv") = True
                Me.T_UzivateliaBindingSource.Current("AutoImport") = False
                Me.Text = "Nový užívateľ."

            Else
                ' Any n other than 1 loads by _KodUziv through a parameterised query. If no row
                ' matches, Current is Nothing and reading the key below throws into the Catch.
                Using dbConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                    dbConnection.Open()
                    Dim dataAdapter As New SqlClient.SqlDataAdapter("SELECT * from T_Uzivatelia where KodUziv = @KodUziv", dbConnection)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@KodUziv", _KodUziv)
                    dataAdapter.Fill(SQLDataDS, "T_Uzivatelia")
                    dbConnection.Close()
                End Using
            End If

            Me.T_UzivateliaBindingSource.DataMember = "T_Uzivatelia"
            ' Stores back the key of whichever row is current, so the title and later saves use
            ' the key the dataset holds.
            Me._KodUziv = Me.T_UzivateliaBindingSource.Current("KODUziv")
            ' Passing False tells bound controls to reread their values while keeping the
            ' binding's column layout.
            Me.T_UzivateliaBindingSource.ResetBindings(False)

        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            ' Runs on success and on error, and empties every SqlClient connection pool, so the
            ' next connection opens a new physical link.
            System.Data.SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub PristupZdroj(ByVal LukEdit As DevExpress.XtraEditors.LookUpEdit)
        Try
            'PristupZdroj
            '************
            Dim tabela As New DataTable
            ' The key column is Integer, so the string keys "0", "1" and "2" added below are
            ' converted on insert. The editors therefore store 0–2 in the Prist* columns.
            tabela.Columns.Add("key", GetType(Integer))
            tabela.Columns.Add("display", GetType(String))
            tabela.Rows.Add("0", "žiaden")
            tabela.Rows.Add("1", "na čítanie")
            tabela.Rows.Add("2", "plný")
            LukEdit.Properties.DataSource = tabela
            LukEdit.Properties.ValueMember = "key"
            LukEdit.Properties.DisplayMember = "display"

            ' Columns are added on every call, so each editor should pass through here once,
            ' during form load.
            LukEdit.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("key"))
            LukEdit.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("display"))
            LukEdit.Properties.Columns("key").Visible = False
            LukEdit.Properties.ShowHeader = False

        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub BT_storno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_storno.Click
        Try
            'Zatvorenie formu
            '****************
            Me.Close()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub F_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            'Zatvorenie formu
            '****************
            Me.T_UzivateliaBindingSource.EndEdit()
            If Me.SQLDataDS.HasChanges = True Then
                If DevExpress.XtraEditors.XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    ' Answering No cancels the close and keeps the form open with its edits.
                    ' Answering Yes lets the close go on, and the changes are dropped.
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub BT_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ok.Click
        Try
            'OK
            '**
            Me.Cursor = Cursors.WaitCursor
            ' Any missing required value stops the save. The Finally block still puts the cursor
            ' back after Exit Sub.
            If kontrola() = -1 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The form closes only on a successful save. On -1 it stays open, and uloz has already
            ' shown the error.
            If uloz() = 1 Then
                Me.Close()
            End If

        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function kontrola() As Integer
        'Vykon kontroly
        '**************
        Try
            ' The function's own name is used as a counter of empty fields. For example, a missing
            ' name and login give 2, which maps to -1 below.
            kontrola = 0
            If M_Rozne.prazdna(eMeno.EditValue) = True Then
                DxErrorProvider1.SetError(eMeno, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                ' An empty message clears an error mark left by an earlier failed check.
                DxErrorProvider1.SetError(eMeno, "")
            End If

            If M_Rozne.prazdna(eLogin.EditValue) = True Then
                DxErrorProvider1.SetError(eLogin, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                DxErrorProvider1.SetError(eLogin, "")
            End If


            ' The check editors are required too. Each passes only if M_Rozne.prazdna finds its
            ' value not empty, and the same test is used for every field.
            If M_Rozne.prazdna(AutoImportCheckEdit.EditValue) = True Then
                DxErrorProvider1.SetError(AutoImportCheckEdit, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                DxErrorProvider1.SetError(AutoImportCheckEdit, "")
            End If

            If M_Rozne.prazdna(PristProgramCheckEdit.EditValue) = True Then
                DxErrorProvider1.SetError(PristProgramCheckEdit, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                DxErrorProvider1.SetError(PristProgramCheckEdit, "")
            End If

            If M_Rozne.prazdna(eAktiv.EditValue) = True Then
                DxErrorProvider1.SetError(eAktiv, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                DxErrorProvider1.SetError(eAktiv, "")
            End If

            If M_Rozne.prazdna(eAdmin.EditValue) = True Then
                DxErrorProvider1.SetError(eAdmin, "Vyplňte.")
                kontrola = kontrola + 1
            Else
                DxErrorProvider1.SetError(eAdmin, "")
            End If

            If kontrola > 0 Then
                Return -1
            Else
                Return 1
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try
    End Function

    Public Function uloz() As Integer
        Try
            'Vykon Uloz
            '**********
            Me.Validate()

            Me.T_UzivateliaBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SQLDataDS)
            ' After an insert the row holds the key written back by the update, so _KodUziv and
            ' the title show the saved record.
            Me._KodUziv = Me.T_UzivateliaBindingSource.Current("KODUziv")
            Me.Text = Me.T_UzivateliaBindingSource.Current("Meno") & Space(1) & "(" & Me._KodUziv & ")"
            ' Switching n to 0 marks the form as editing an existing user from now on.
            n = 0
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try

    End Function

#End Region

End Class
