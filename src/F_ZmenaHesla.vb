Imports System.Data.SqlClient

Public Class F_ZmenaHesla

    Public Property KODUziv As Object


    Private Sub btStorno_Click(sender As Object, e As EventArgs) Handles btStorno.Click
        Me.Close()
    End Sub

    Private Sub BTOk_Click(sender As Object, e As EventArgs) Handles BTOk.Click
        Try
            Dim hh As Object
            ' Admins skip the old-password check; any other user must enter the password stored
            ' for this user code before a change is allowed.
            If Not F_Main.LoginUser.Admin Then
                'test povodneho hesla
                hh = hodn_z_tab_null("T_Uzivatelia", "KodUziv", "KodUziv = " & KODUziv & " and Heslo = '" & Replace(Convert.ToString(ePovHeslo.EditValue), "'", "''") & "'")
                If Not prazdna(hh) AndAlso hh = KODUziv Then
                Else
                    MsgBox("Zadané pôvodné heslo je nesprávne")
                    Exit Sub
                End If
            End If

            ' Both new-password fields must match before anything is written; on a mismatch the
            ' stored password is left unchanged.
            If eNoveHeslo1.EditValue <> eNoveHeslo2.EditValue Then
                MsgBox("Nové heslo a jeho kontrolné heslo nie je rovnaké. Zadajte znova.")
                Exit Sub
            End If


            Using Conn As New SqlConnection(My.Settings.ConnString)
                Conn.Open()

                Dim Comm As New SqlCommand("update T_Uzivatelia set heslo = @heslo where koduziv = @koduziv", Conn)
                Comm.Parameters.AddWithValue("@heslo", eNoveHeslo1.EditValue)
                Comm.Parameters.AddWithValue("@koduziv", _KODUziv)
                ' One affected row means this user's row was updated; zero means no row has this
                ' code.
                If Comm.ExecuteNonQuery = 1 Then
                    MsgBox("Zmena hesla bola úspešná.")
                Else
                    MsgBox("Zmena hesla bola neúspečná.")
                End If

                Conn.Close()
            End Using

            Me.Close()
        Catch ex As Exception
            ' Any exception, including database errors, is shown with the method name and full
            ' exception text, and the form stays open.
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try

    End Sub
End Class
