' Loads every row of the V_ZvarackyZaznamyPoDnoch database view into the matching table of the
' form's SQLDataDS dataset when the form opens, shows a wait cursor meanwhile and reports any
' failure through zobr_chybu.
Imports DevExpress.XtraCharts
Public Class F_DatovaZostava_HistorickeZaznamy
    Private Sub F_DatovaZostava_PocetnostVyroby_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub LoadData()

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim da As SqlClient.SqlDataAdapter
            Dim sel As String = ""

            Using sqlConnection As New SqlClient.SqlConnection(My.Settings.ConnString)

                sqlConnection.Open()

                ' Emptying the table first keeps a repeated load from adding to rows already held.
                Me.SQLDataDS.V_ZvarackyZaznamyPoDnoch.Clear()
                ' The 1=1 condition matches every row.
                sel = "select * FROM V_ZvarackyZaznamyPoDnoch where 1=1 "
                da = New SqlClient.SqlDataAdapter(sel, sqlConnection)
                da.Fill(Me.SQLDataDS, "V_ZvarackyZaznamyPoDnoch")

                sqlConnection.Close()
            End Using

        Catch ex As Exception
            ' The message starts with this method's name, then the full exception text.
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)

            Return
        Finally
            ' Runs after success and after the early Return, so the cursor is always restored.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
