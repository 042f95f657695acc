' Edits the settings row of T_Cis_Ini whose KodCisIni is 0. On load, the form gives the table
' adapter a connection from the configured string and fills both year drop-downs. It then loads
' the row into SQLDataDS and matches the hour and minute editors to the auto-import checkbox.
' Saving first runs kontrola and writes through TableAdapterManager only when it passes. Closing
' asks before discarding unsaved dataset changes.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Reflection
Public Class F_Cis_Ini

    Private Sub T_Cis_IniBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub F_Cis_Ini_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter used by UpdateAll is pointed at the same connection string that LoadData
        ' reads from, so saves reach the same database.
        Me.T_Cis_IniTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
        M_Rozne.RokyRoletka(eAutoRok1, False, True)
        M_Rozne.RokyRoletka(eAutoRok2, False, True)
        LoadData()
        ' This runs after LoadData so the editors' enabled state matches the checkbox from the
        ' start; later toggles go through CheckedChanged.
        VypZapHodMin()
    End Sub

    Private Sub btnAdrKalk_Click(sender As Object, e As EventArgs) Handles btnAdrKalk.Click
        '
        'vyberom adresar pre kalk
        '
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                eKalkAdr.EditValue = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnUlozit_Click(sender As Object, e As EventArgs) Handles btnUlozit.Click
        Try
            ' kontrola returns -1 both for missing fields and when it fails with its own
            ' exception, so either case blocks the save.
            If kontrola() = -1 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Chyby zadania, doplnte povinné údaje.", "Chyba", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' EndEdit pushes the value still being edited in a bound control into the dataset row;
            ' without it UpdateAll could miss the last change.
            T_Cis_IniBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me.SQLDataDS)
        Catch ex As System.Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 when valid and -1 otherwise. Each checked field either gets a "Vyplňte." mark or
    ''' has its mark cleared, so fixed fields lose stale errors. For example, auto-import checked
    ''' with an empty minute and an empty folder gives chyba = 2, so the result is -1.
    ''' </summary>
    Private Function kontrola() As Integer
        Try
            Dim chyba As Integer
            Dim prazdna As Boolean
            chyba = 0
            '
            'kontrola udajov, vzdy reset na pred etim
            '
            If RunAutoImportCheckEdit.Checked Then
                prazdna = M_Rozne.prazdna(AutoImportHodinaTextEdit.EditValue)
                If prazdna = True Then
                    DxErrorProvider1.SetError(AutoImportHodinaTextEdit, "Vyplňte.")
                    chyba = chyba + 1
                Else
                    DxErrorProvider1.SetError(AutoImportHodinaTextEdit, "")
                End If
                '
                prazdna = M_Rozne.prazdna(AutoImportMinutaTextEdit.EditValue)
                If prazdna = True Then
                    DxErrorProvider1.SetError(AutoImportMinutaTextEdit, "Vyplňte.")
                    chyba = chyba + 1
                Else
                    DxErrorProvider1.SetError(AutoImportMinutaTextEdit, "")
                End If
                '
                prazdna = M_Rozne.prazdna(eAutoRok1.EditValue)
                If prazdna = True Then
                    DxErrorProvider1.SetError(eAutoRok1, "Vyplňte.")
                    chyba = chyba + 1
                Else
                    DxErrorProvider1.SetError(eAutoRok1, "")
                End If
            End If
            '
            prazdna = M_Rozne.prazdna(eKalkAdr.EditValue)
            If prazdna = True Then
                DxErrorProvider1.SetError(eKalkAdr, "Vyplňte.")
                chyba = chyba + 1
            Else
                DxErrorProvider1.SetError(eKalkAdr, "")
            End If
            'vyhodnotenie
            If chyba > 0 Then
                Return -1
            End If
            Return 1

        Catch ex As System.Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            kontrola = -1
        End Try
    End Function

    Private Sub F_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.T_Cis_IniBindingSource.EndEdit()
            ' EndEdit runs first so an edit in progress counts toward HasChanges. Answering No
            ' cancels the close, and Yes closes without saving.
            If SQLDataDS.HasChanges Then
                If DevExpress.XtraEditors.XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?", "Upozornenie", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As System.Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub LoadData()
        Try
            Using Conn As SqlConnection = New SqlConnection(My.Settings.ConnString)
                ' The table is cleared first so only the freshly read row remains after Fill.
                Me.SQLDataDS.T_Cis_Ini.Clear()
                Dim da As SqlDataAdapter
                    Conn.Open()
                    'udaj agenda, access cis ini sa naplna ked sa otvara agenda
                    Dim strSQLCisIni1 As String = "SELECT * from T_Cis_Ini where KodCisIni = 0"
                    da = New SqlDataAdapter(strSQLCisIni1, Conn)
                    da.Fill(SQLDataDS, "T_Cis_Ini")
            End Using
        Catch ex As System.Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            ' The cursor is reset whether the load succeeded or failed.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub RunAutoImportCheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles RunAutoImportCheckEdit.CheckedChanged
        VypZapHodMin()
    End Sub

    ''' <summary>
    ''' The hour and minute editors are editable only while auto-import is checked.
    ''' </summary>
    Private Sub VypZapHodMin()
        If RunAutoImportCheckEdit.Checked Then
            AutoImportHodinaTextEdit.Enabled = True
            AutoImportMinutaTextEdit.Enabled = True
        Else
            AutoImportHodinaTextEdit.Enabled = False
            AutoImportMinutaTextEdit.Enabled = False
        End If
    End Sub
End Class
