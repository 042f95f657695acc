''' <summary>
''' Runs data imports for a chosen year, reporting progress on a bar editor the caller passes in.
''' The load handler fills the year picker vpRok, and each button starts one import or all of them.
''' Orders are imported by running the stored procedure dbo.ImportObjednavok inside a transaction.
''' Sales and the accounting journal are imported by helper classes that take the selected year, and
''' production import takes no year.
''' </summary>
Public Class F_Import


    Private Sub F_Import_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        RokyRoletka(Me.vpRok, True, True)
    End Sub

    Private Sub btnImportTrzby_Click(sender As System.Object, e As System.EventArgs) Handles btnImportTrzby.Click

        ImportTrzby()
    End Sub


    Private eProgBar As DevExpress.XtraBars.BarEditItem
    Private RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar

    ''' <summary>
    ''' The progress bar item and its repository item are kept so that each importer created later
    ''' can report on the caller's bar.
    ''' </summary>
    Public Sub New(ByRef ep As DevExpress.XtraBars.BarEditItem, ByRef pb As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)

        ' This call is required by the designer.
        InitializeComponent()

        eProgBar = ep
        RepositoryItemProgressBar1 = pb

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnImportObj_Click(sender As System.Object, e As System.EventArgs) Handles btnImportObj.Click
        ImportObj()
    End Sub

    Private Sub btmImpUctDennik_Click(sender As System.Object, e As System.EventArgs) Handles btmImpUctDennik.Click
        ImportUctDennik()
    End Sub

    Private Sub btnImportVsetko_Click(sender As System.Object, e As System.EventArgs) Handles btnImportVsetko.Click
        ImportAll()
    End Sub

    ''' <summary>
    ''' The order is fixed. ImportObj catches its own errors, so a failure there does not stop the
    ''' next two imports. With no year selected, only orders are imported and the year message
    ''' appears twice.
    ''' </summary>
    Private Sub ImportAll()
        Me.ImportObj()
        Me.ImportTrzby()
        Me.ImportUctDennik()
    End Sub

    Private Sub ImportObj()
        Try
            Using conn = New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()


                Dim cmd As SqlClient.SqlCommand
                cmd = New SqlClient.SqlCommand
                cmd.CommandText = "dbo.ImportObjednavok"
                ' 600 seconds, since the procedure may run far longer than the default command
                ' timeout.
                cmd.CommandTimeout = 600
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Connection = conn
                ' If ExecuteNonQuery throws, Commit is skipped and disposing the connection rolls
                ' the pending transaction back.
                cmd.Transaction = conn.BeginTransaction()


                cmd.ExecuteNonQuery()
                cmd.Transaction.Commit()


                conn.Close()

            End Using
        Catch ex As Exception
            ' The method name, found by reflection, is put before the full exception text.
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod().Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub

    Private Sub ImportTrzby()

        ' The year is passed on only when prazdna reports vpRok as non-empty; otherwise an error
        ' box asks for a year.
        If Not prazdna(Me.vpRok.EditValue) Then
            Dim trzby As New cImportFa(Me.eProgBar, Me.RepositoryItemProgressBar1)
            trzby.StartImportFa(Me.vpRok.EditValue)
            trzby = Nothing
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("Vyberte rok.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub ImportUctDennik()

        If Not prazdna(Me.vpRok.EditValue) Then
            Dim uctDennik As New cUctDennikImport(Me.eProgBar, Me.RepositoryItemProgressBar1)
            uctDennik.StartImportUD(Me.vpRok.EditValue)
            uctDennik = Nothing
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("Vyberte rok.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub ImportVyroba()

        ' Unlike the sales and journal imports, this one needs no year.
        Dim vyroba As New cImportVyroba(Me.eProgBar, Me.RepositoryItemProgressBar1)
        vyroba.StartImportVyroba()
        vyroba = Nothing
    End Sub

    Private Sub btnImportKalk_Click(sender As System.Object, e As System.EventArgs) Handles btnImportKalk.Click
        ImportVyroba()
    End Sub
End Class
