' Edits one T_Subory record in a dialog: it either adds a new prefilled row or loads an existing
' row by its KodSubor key. The constructor stores the calling form and the optional module, firm
' and contact keys. Property n must be set before the form loads, because Load calls load_data and
' then binds the lookups. uloz writes the dataset back and asks a known parent form to refresh.
' The file buttons save through KontrUloz first, so they act on a stored key.
Imports DevExpress.XtraEditors

Public Class F_Subor
    ''' <summary>
    ''' Key of the edited record. load_data reads it when n is not 1, and both load_data and uloz
    ''' overwrite it from the current row, so the file buttons use whatever key the last load or
    ''' save left here.
    ''' </summary>
    Private _KODSubor
    Public Property KODSubor() As Object
        Get
            Return _KODSubor
        End Get
        Set(ByVal value As Object)
            _KODSubor = value
        End Set
    End Property

    ''' <summary>
    ''' Calling form, used only in uloz, where its Name decides which refresh method is invoked.
    ''' </summary>
    Private _fparent As Form

    ''' <summary>
    ''' Mode switch for load_data: 1 adds a new row, and any other value, including the default 0,
    ''' loads the row whose key is in _KODSubor.
    ''' </summary>
    Private _n As Integer = 0
    'nasleduje nastavene pri NEW z objednavok
    Private _KodModul

    Public Property n() As Integer
        Get
            Return _n
        End Get
        Set(ByVal value As Integer)
            _n = value
        End Set
    End Property

    Private Sub F_Certifikat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Gives the adapter its own connection built from the settings string before any load or
        ' save uses it.
        Me.T_SuboryTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
        NastavMaxDlzky()
        load_data()
        NastavFormByPristup()

        M_Roletky.GridLookUpUzivatelia(F_Main.ParamProg.DSCis, Me.eVyt, Me.gwVyt, 0)

        ' Runs after load_data, so in edit mode the filter uses the module key copied from the
        ' loaded row; a module key of 3 gives the filter "KodModul = 3".
        M_Roletky.LookUpEdit_ModulTypSubor(F_Main.ParamProg.DSCis,
                                                    Me.eTypSub,
                                                    "KodModul = " & _KodModul
        )

        M_Roletky.LookUpEdit_Modul(F_Main.ParamProg.DSCis,
                                           Me.eModul)
    End Sub

    Private Sub NastavFormByPristup()
        Try

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub F_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Commits pending edits from bound controls into the dataset so HasChanges can see
            ' them.
            Me.T_SuboryBindingSource.EndEdit()

            If Me.SqlDataDS.HasChanges = True Then
                If XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    ' Cancelling the close keeps the form open with its unsaved edits when the
                    ' user answers No.
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Public Function uloz() As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Validate makes the focused editor push its value before EndEdit commits the row.
            Me.Validate()
            Me.T_SuboryBindingSource.EndEdit()

            Me.T_SuboryTableAdapter.Update(Me.SqlDataDS)

            ' The key is re-read from the current row after Update, so a newly added record's key
            ' is available to the file buttons.
            _KODSubor = T_SuboryBindingSource.Current("KodSubor")
            ' TopMost stays set only while the parent refreshes and is cleared right after.
            Me.TopMost = True

            If _fparent IsNot Nothing Then
                ' Parents are matched by Name, so a parent with any other name is not refreshed.
                If _fparent.Name = "F_Subory" Then
                    DirectCast(_fparent, F_Subory).Obnovit()
                End If
                If _fparent.Name = "F_Firma" Then
                    DirectCast(_fparent, F_Firma).ObnovitSubory()
                End If
                If _fparent.Name = "F_FirmaKontakt" Then
                    DirectCast(_fparent, F_FirmaKontakt).ObnovitSubory()
                End If

            End If

            Me.TopMost = False

            ' Callers test for 1 as success; -1 means the error was already shown.
            Return 1
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Public Sub load_data()

        Try
            Me.Cursor = Cursors.WaitCursor

            If n = 1 Then
                ' New-record mode: the added row gets the current user and server time as creator
                ' data.
                Me.T_SuboryBindingSource.AddNew()
                Me.T_SuboryBindingSource.Current("Vyt") = F_Main.LoginUser.KodUser
                Me.T_SuboryBindingSource.Current("DatVyt") = datetime_server()

                ' Each optional key is written when prazdna reports it non-empty; otherwise DBNull
                ' is stored so the column is saved as NULL.
                If Not prazdna(_KodFirmy) Then
                    Me.T_SuboryBindingSource.Current("KodFirmy") = _KodFirmy
                Else
                    Me.T_SuboryBindingSource.Current("KodFirmy") = DBNull.Value
                End If

                If Not prazdna(_KodKont) Then
                    Me.T_SuboryBindingSource.Current("KodKontakt") = _KodKont
                Else
                    Me.T_SuboryBindingSource.Current("KodKontakt") = DBNull.Value
                End If

                If Not prazdna(_KodModul) Then
                    Me.T_SuboryBindingSource.Current("KodModul") = _KodModul
                Else
                    Me.T_SuboryBindingSource.Current("KodModul") = DBNull.Value
                End If

                Me.T_SuboryBindingSource.EndEdit()
                ' EndEdit commits the new row into the table. ResetBindings(False) refreshes
                ' control values without re-reading the schema.
                Me.T_SuboryBindingSource.ResetBindings(False)
            Else
                Using dbConn As New SqlClient.SqlConnection(My.Settings.ConnString)
                    ' Clearing first leaves only the requested row in the table, so Current points
                    ' at it after Fill.
                    Me.SqlDataDS.T_Subory.Clear()

                    dbConn.Open()
                    Dim dtAdapter As New SqlClient.SqlDataAdapter("SELECT * from T_Subory where KodSubor = @KodSubor", dbConn)
                    dtAdapter.SelectCommand.Parameters.AddWithValue("@KodSubor", _KODSubor)
                    dtAdapter.Fill(SqlDataDS, "T_Subory")
                    dbConn.Close()
                End Using

                ' Keys are copied back from the loaded row, so the module filter on Load and later
                ' saves use the stored values rather than constructor arguments.
                If Not prazdna(T_SuboryBindingSource.Current("KodFirmy")) Then
                    _KodFirmy = T_SuboryBindingSource.Current("KodFirmy")
                Else
                    _KodFirmy = Nothing
                End If

                If Not prazdna(T_SuboryBindingSource.Current("KodKontakt")) Then
                    _KodKont = T_SuboryBindingSource.Current("KodKontakt")
                Else
                    _KodKont = Nothing
                End If

                If Not prazdna(T_SuboryBindingSource.Current("KodModul")) Then
                    _KodModul = T_SuboryBindingSource.Current("KodModul")
                Else
                    _KodModul = Nothing
                End If
            End If


            _KODSubor = T_SuboryBindingSource.Current("KodSubor")

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Empties the connection pools once loading ends, whether or not it succeeded.
            SqlClient.SqlConnection.ClearAllPools()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub NastavMaxDlzky()

    End Sub

    Private Sub btStorno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStorno.Click
        Me.Close()
    End Sub

    Private Sub btOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTOk.Click
        Try
            ' Only -1 from kontrola blocks saving; the form closes only when uloz returns 1.
            If kontrola() = -1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                Exit Sub
            End If

            If Me.uloz = 1 Then
                Me.Close()
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Function kontrola() As Integer
        Try
            ' kontrola returns 1 when no errors are counted, 0 when some are, and -1 after an
            ' exception.
            Dim iChyby As Integer = 0

            If iChyby > 0 Then
                Return 0
            Else
                Return 1
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The optional keys are only stored here; load_data applies them when n is 1.
    ''' </summary>
    Public Sub New(ByVal fParent As Form, Optional ByVal KodModul As Object = Nothing, Optional ByVal KodFirmy As Object = Nothing, Optional ByVal KodKont As Object = Nothing)

        ' required by designer
        InitializeComponent()

        _fparent = fParent

        _KodFirmy = KodFirmy
        _KodKont = KodKont
        _KodModul = KodModul
    End Sub

    ''' <summary>
    ''' Declared without a type, so these fields are Object and can hold Nothing or a key of any
    ''' type.
    ''' </summary>
    Private _KodFirmy = Nothing
    Private _KodKont = Nothing

    Private Sub btnAdrSubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrSubor.Click
        OpenSubor(_KODSubor)
    End Sub

    Private Sub btnPridSubor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPridSubor.Click

        Try
            ' Saves first so PridajSub receives the key of a stored record.
            If KontrUloz() <> 1 Then Exit Sub

            Dim NoveNazovSuboru = PridajSub(_KODSubor)

            ' An empty result from PridajSub leaves the name field unchanged and skips the second
            ' save.
            If Not prazdna(NoveNazovSuboru) Then
                Me.eNazovSuboru.EditValue = NoveNazovSuboru
            Else
                Exit Sub
            End If

            ' The second save stores the new file name just placed in eNazovSuboru.
            If KontrUloz() <> 1 Then Exit Sub

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' KontrUloz returns 1 only when both the check and the save succeed, 0 when either fails (a -1
    ''' from uloz becomes 0), and -1 after an exception.
    ''' </summary>
    Private Function KontrUloz() As Integer
        Try
            If kontrola() <> 1 Then
                XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                Return 0
            End If

            If uloz() = -1 Then Return 0

            Return 1
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        End Try
    End Function

    Private Sub btnZmazat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZmazat.Click
        ' A result of 1 from ZmazatSubor clears the name field, and the record is then saved with
        ' the cleared name.
        If ZmazatSubor(KODSubor, True) = 1 Then
            Me.eNazovSuboru.EditValue = Nothing
        Else
            Exit Sub
        End If

        If KontrUloz() <> 1 Then
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    Private Sub StiahSubor()
        Try

            ' Acts on the key left by the last load or save, so the record must be stored first.
            UlozAko(_KODSubor)

        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Private Sub btnStiahnut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStiahnut.Click
        StiahSubor()
    End Sub

    Private Sub btnCopyClip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyClip.Click
        Try
            ' Uses the same stored key as the other file buttons.
            M_Subory.UlozDoClipBoardu(_KODSubor)
        Catch ex As Exception
            zobr_chybu(Reflection.MethodBase.GetCurrentMethod().Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub
End Class
