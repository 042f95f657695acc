' Loads the T_Cis_TypSubor rows into SqlDataDS for editing through TCisTypSuborBindingSource. uloz
' writes the edits back through the same table adapter. The OK button saves, closes the form and
' asks F_Main.ParamProg to reload its file-type list. Closing by any route warns first if the
' dataset still holds unsaved changes.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts

Public Class F_TypySuborov

    Private Sub F_TypySuborov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection is built from the stored connection string before any fill, so loads and
        ' saves use that database.
        Me.T_Cis_TypSuborTableAdapter.Connection = New SqlClient.SqlConnection(My.Settings.ConnString)
        Me.T_Cis_TypSuborTableAdapter.Fill(Me.SqlDataDS.T_Cis_TypSubor)

        'Načítanie zoznamu dokumentov a popisu k nim
        ' ClearBeforeFill is set, so this fill replaces the rows loaded above rather than adding
        ' to them.
        Me.T_Cis_TypSuborTableAdapter.Fill(Me.SqlDataDS.T_Cis_TypSubor)


    End Sub

    ''' <summary>
    ''' Returns 1 after a save, or -1 after a failure that has already been shown to the user.
    ''' </summary>
    Function uloz() As Integer
        Dim iResult As Integer
        Try
            Cursor = Cursors.WaitCursor
            ' Validate and EndEdit push any unfinished edit into the dataset rows, so Update also
            ' sends the last edited cell.
            Validate()
            Me.TCisTypSuborBindingSource.EndEdit()
            T_Cis_TypSuborTableAdapter.Update(SqlDataDS)

            iResult = 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            iResult = -1
        Finally
            Cursor = Cursors.Default
        End Try

        Return iResult
    End Function

    Private Sub btOk_Click(sender As Object, e As EventArgs) Handles BTOk.Click
        Try
            ' The form closes and the list reloads only when the save returned 1; otherwise the
            ' form stays open with the edits.
            If uloz() = 1 Then
                Close()
                F_Main.ParamProg.LoadTypSub()
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        Finally
            ' Runs whether the save succeeded or failed.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub btStorno_Click(sender As Object, e As EventArgs) Handles btStorno.Click
        Close()
    End Sub

    Private Sub F_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Ending the edit first lets an edit still open in a cell count in HasChanges.
            TCisTypSuborBindingSource.EndEdit()
            If SqlDataDS.HasChanges Then
                If XtraMessageBox.Show("Došlo k zmenám, zmenené údaje budú stratené. Pokračovať?",
                                       "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    e.Cancel = True
                    Return
                End If
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

End Class
