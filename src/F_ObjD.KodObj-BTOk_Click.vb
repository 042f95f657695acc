' Shows the evaluation of one order, picked by KodObj, in a tabbed form. On load, the form points
' the table adapter at the configured connection and calls LoadData. LoadData fills five tables of
' SQLDataDS, each on its own short-lived connection. The first query must run first: later queries
' take their keys from its current row and from CisloZakTPVTextEdit. Any exception is reported
' through zobr_chybu, and the remaining tables are then left unfilled.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class F_ObjD
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read by LoadData through its backing field _KodObj, so it has to be set before the form
    ''' loads.
    ''' </summary>
    Public Property KodObj

    Private Sub F_ObjD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            V_ObjD_VyhodnotenieTableAdapter.Connection = New SqlConnection(My.Settings.ConnString)

            LoadData()

            ' Copies the computed profit of the row that LoadData just filled into the editor; an
            ' empty result leaves Current as Nothing and lands in the Catch.
            eZiskKalk.EditValue = V_ObjD_VyhodnotenieBindingSource.Current("ZiskKalk")

            ' Selects every tab page once in turn, then returns to the first page.
            For Each tabpage As DevExpress.XtraTab.XtraTabPage In XtraTabControl1.TabPages
                XtraTabControl1.SelectedTabPage = tabpage
            Next
            XtraTabControl1.SelectedTabPageIndex = 0

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        End Try
    End Sub

    Public Sub LoadData()
        Try

            Cursor = Cursors.WaitCursor

            Using ObjDConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                ' Clearing before Fill keeps repeated calls from piling up rows.
                SQLDataDS.V_ObjD_Vyhodnotenie.Clear()
                ObjDConnection.Open()
                ' ZiskKalk treats NULL parts as zero, e.g. FaSpoluBezDPH 1000, VPrHMZ 300 and
                ' VPrMJ NULL give 1000-(300+0)=700.
                Dim ObjDAdapter As New SqlClient.SqlDataAdapter("SELECT *,isnull(FaSpoluBezDPH,0)-(isnull(VPrHMZ,0)+isnull(VPrMJ,0)) as ZiskKalk from V_ObjD_Vyhodnotenie where KodObj = @KodObj", ObjDConnection)
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@KodObj", _KodObj)
                ObjDAdapter.Fill(SQLDataDS, "V_ObjD_Vyhodnotenie")
                ObjDConnection.Close()
            End Using
            Using ObjDConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLDataDS.TPV2000_OdvOper.Clear()
                ObjDConnection.Open()
                Dim ObjDAdapter As New SqlClient.SqlDataAdapter("SELECT * from TPV2000_OdvOper where zakid = @zakid", ObjDConnection)
                ' Appending "" turns a Nothing EditValue into an empty string, so the parameter
                ' never holds Nothing.
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@zakid", CStr(CisloZakTPVTextEdit.EditValue & ""))
                ObjDAdapter.Fill(SQLDataDS, "TPV2000_OdvOper")
                ObjDConnection.Close()
            End Using
            Using ObjDConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLDataDS.TPV2000_VydMat.Clear()
                ObjDConnection.Open()
                Dim ObjDAdapter As New SqlClient.SqlDataAdapter("SELECT * from TPV2000_VydMat where zakid = @zakid", ObjDConnection)
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@zakid", CStr(CisloZakTPVTextEdit.EditValue & ""))
                ObjDAdapter.Fill(SQLDataDS, "TPV2000_VydMat")
                ObjDConnection.Close()
            End Using
            Using ObjDConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLDataDS.V_Fa.Clear()
                ObjDConnection.Open()

                ' AND binds tighter than OR, so this keeps Agenda 1–7 or 10–12.
                Dim ObjDAdapter As New SqlClient.SqlDataAdapter("SELECT * FROM dbo.V_Fa AS Fa WHERE (Spol = @Spol) AND (CisloZak = @CisloZak) AND (Agenda >= 1 AND Agenda <= 7 OR Agenda >= 10 AND Agenda <= 12)", ObjDConnection)
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@Spol", V_ObjD_VyhodnotenieBindingSource.Current("Spol"))
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@CisloZak", V_ObjD_VyhodnotenieBindingSource.Current("CisloZak"))
                ObjDAdapter.Fill(SQLDataDS, "V_Fa")
                ObjDConnection.Close()
            End Using
            Using ObjDConnection As New SqlClient.SqlConnection(My.Settings.ConnString)
                SQLDataDS.V_Pohoda_Prijemky.Clear()
                ObjDConnection.Open()
                ' Rows whose Creator is NULL are also dropped, because the <> comparison is not
                ' true for NULL.
                Dim ObjDAdapter As New SqlClient.SqlDataAdapter("SELECT * from V_Pohoda_Prijemky where CisloZak = @CisloZak and Creator <> 'JU'", ObjDConnection)
                ObjDAdapter.SelectCommand.Parameters.AddWithValue("@CisloZak", V_ObjD_VyhodnotenieBindingSource.Current("CisloZakTPV"))
                ObjDAdapter.Fill(SQLDataDS, "V_Pohoda_Prijemky")
                ObjDConnection.Close()
            End Using

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
        Finally
            ' Runs whether or not loading failed, so the wait cursor is always reset.
            SqlClient.SqlConnection.ClearAllPools()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub BTOk_Click(sender As Object, e As EventArgs) Handles BTOk.Click
        Close()
    End Sub
End Class
