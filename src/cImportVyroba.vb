''' <summary>
''' Copies production data into SQL Server in one of two ways: by running a stored procedure, or by
''' reloading SQL tables from a FoxPro table directory through OLE DB. StartImportVyroba runs the
''' stored procedure in a transaction of its own. Each private import method follows the same order.
''' It resolves the directory with AdrKalk, opens _conn with a transaction in _tran and deletes the
''' target table. It then reads the FoxPro table into a DataSet, inserts row by row while moving the
''' progress bar, and finally commits and disposes the connection. The Integer functions return 1 on
''' success and -1 after showing the error.
''' </summary>
Public Class cImportVyroba
    ''' <summary>
    ''' Bar item that shows the running import. Its caption names the current source table,
    ''' EditValue holds the current row index, and it is made visible for the loop and hidden
    ''' afterwards.
    ''' </summary>
    Private _eProgress As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Editor whose Maximum is set to the row count of the table being imported, so that EditValue
    ''' against Maximum gives the fill of the bar.
    ''' </summary>
    Private _RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' Connection shared by the running import and, during ImportPrikaz, by PridajPrik and AktPrik.
    ''' Each import creates a new one and disposes it in Finally, so imports on one instance must
    ''' not overlap.
    ''' </summary>
    Private _conn As SqlClient.SqlConnection
    ''' <summary>
    ''' Transaction on _conn that every delete, insert and update of an import joins. The target
    ''' table changes for good only when the import reaches Commit.
    ''' </summary>
    Private _tran As SqlClient.SqlTransaction
    ''' <summary>
    ''' Only stores the two progress controls; no connection is opened here.
    ''' </summary>
    Public Sub New(ByVal ep As DevExpress.XtraBars.BarEditItem, rp As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)
        _eProgress = ep
        _RepositoryItemProgressBar1 = rp
    End Sub
    ''' <summary>
    ''' Runs the stored procedure TPV2000_Import on the configured database and commits it. Returns
    ''' 1, or -1 after zobr_chybu has shown the error.
    ''' </summary>
    Public Function StartImportVyroba() As Integer
        Try

            Using conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(My.Settings.ConnString)
                Dim sql As String = "TPV2000_Import "

                conn.Open()
                ' The command joins a transaction begun on this connection. If ExecuteNonQuery
                ' throws, Commit is skipped, and disposing the connection at End Using rolls the
                ' work back.
                Dim dbComm As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, conn, conn.BeginTransaction())
                dbComm.CommandType = CommandType.StoredProcedure
                ' Gives the procedure up to 120 seconds, instead of the default 30, before
                ' SqlClient raises a timeout exception.
                dbComm.CommandTimeout = 120
                dbComm.ExecuteNonQuery()
                ' Reached only when the procedure finished without an exception.
                dbComm.Transaction.Commit()
            End Using
            Return 1
        Catch ex As Exception
            ' GetCurrentMethod.Name puts the function name above the full exception text, so the
            ' same catch line works unchanged in every method here.
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Reads the FoxPro directory from column KalkAdr of the T_Cis_Ini row with KodCisIni = 0 and
    ''' checks it. Returns the path, or the text -1 after a message box when the value is empty or
    ''' the directory cannot be reached.
    ''' </summary>
    Private Function AdrKalk() As String
        Try
            Dim adres As String
            adres = hodn_z_tab("T_Cis_Ini", "KalkAdr", "KodCisIni = 0")
            ' Uses prazdna for the emptiness test; in that case the user is told to set the
            ' directory in the settings.
            If prazdna(adres) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Nie je zadaný adresár, nastavte ho v nastaveniach.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)

                ' The function returns String, so -1 becomes the text "-1"; callers test for that
                ' text rather than a number.
                Return -1
            End If
            ' Directory.Exists returns False both for a missing path and for one the process
            ' cannot access, so one message covers both cases.
            If Not IO.Directory.Exists(adres) Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Adresár neexistuje alebo nie je prístupný.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Return -1
            End If
            Return adres
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Replaces the contents of T_OperacieOdpis with every row of the FoxPro table Ods. Returns 1
    ''' after the commit, or -1 on any failure, including a missing directory.
    ''' </summary>
    Private Function ImportOds() As Integer

        Try
            Dim dssezop As New DataSet
            Dim MachBase As Integer
            ' vyhladanie suboru s firmou
            Dim adresa As String
            adresa = AdrKalk()
            ' A failed directory check returns before any connection is opened, so nothing is
            ' deleted in that case.
            If adresa = "-1" Then Return -1

            ' pred vyplnenim kontrola - mazanie  

            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            ' The delete comes before the FoxPro read. If the read or any insert fails, the
            ' transaction is not committed, so the table keeps its rows.
            Dim sql As String = "delete T_OperacieOdpis "
            Dim dbComm As SqlClient.SqlCommand = _
                New SqlClient.SqlCommand(sql, _conn, _tran)
            dbComm.CommandType = CommandType.Text
            dbComm.ExecuteNonQuery()

            ' For the VFPOLEDB provider the data source is a directory, and table names in queries
            ' are looked up as files in it. AdrKalk runs a second time here and repeats its lookup
            ' and checks.
            Dim connString As String = "Provider=VFPOLEDB;data source = " & AdrKalk() & ";"
            Using connection As New OleDb.OleDbConnection(connString)
                connection.ConnectionString = connString
                connection.Open()
                Dim query As String = "select * from Ods"
                Dim dataAdapter As New OleDb.OleDbDataAdapter(query, connString)
                Dim command As New OleDb.OleDbCommand(query, connection)
                ' Fill opens and closes its own connection from connString and loads all rows into
                ' a DataTable named Ods. The whole source table is therefore in memory before the
                ' first insert.
                dataAdapter.Fill(dssezop, "Ods")
            End Using
            MachBase = 0
            _eProgress.Caption = "Import odpisané operácie, tabuľka Ods"
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' EditValue is set before MachBase is increased. With 1200 rows, the bar therefore
            ' shows 0 to 1199 during the loop. With no rows, the loop is skipped and the commit
            ' leaves the table empty.
            _RepositoryItemProgressBar1.Maximum = dssezop.Tables("Ods").Rows.Count

            Dim my_sql As String = ""
            ' Rows are typed as Object, so dtOds("Prikaz") is a late-bound column lookup. A column
            ' missing from Ods throws, and the import ends in Catch without a commit.
            For Each dtOds As Object In dssezop.Tables("Ods").Rows
                _eProgress.EditValue = MachBase
                MachBase += 1
                ' DoEvents lets the bar repaint and the window respond between inserts. Any
                ' handler it runs must not start another import, because that would replace _conn
                ' and _tran mid-loop.
                Application.DoEvents()

                my_sql = "insert into T_OperacieOdpis "
                my_sql += " ( Prikaz,Ip,Co,Pr,Prac,Tts,Cas,Kss,Kdy,Kon,Mzda,Por,Cislo,Program)"
                my_sql += " VALUES "
                my_sql += " (@Prikaz,@Ip,@Co,@Pr,@Prac,@Tts,@Cas,@Kss,@Kdy,@Kon,@Mzda,@Por,@Cislo,@Program)"
                ' Builds one command per row, bound to the shared transaction. AddWithValue takes
                ' each parameter's SQL type from the .NET type of the FoxPro value.
                Dim dbComm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand(my_sql, _conn, _tran)
                dbComm2.CommandType = CommandType.Text
                dbComm2.Parameters.AddWithValue("@Prikaz", dtOds("Prikaz"))
                dbComm2.Parameters.AddWithValue("@Ip", dtOds("Ip"))
                dbComm2.Parameters.AddWithValue("@Co", dtOds("Co"))
                dbComm2.Parameters.AddWithValue("@Pr", dtOds("Pr"))
                dbComm2.Parameters.AddWithValue("@Prac", dtOds("Prac"))
                dbComm2.Parameters.AddWithValue("@Tts", dtOds("Tts"))
                dbComm2.Parameters.AddWithValue("@Cas", dtOds("Cas"))
                dbComm2.Parameters.AddWithValue("@Kss", dtOds("Kss"))
                dbComm2.Parameters.AddWithValue("@Kdy", dtOds("Kdy"))
                dbComm2.Parameters.AddWithValue("@Kon", dtOds("Kon"))
                dbComm2.Parameters.AddWithValue("@Mzda", dtOds("Mzda"))
                dbComm2.Parameters.AddWithValue("@Por", dtOds("Por"))
                dbComm2.Parameters.AddWithValue("@Cislo", dtOds("Cislo"))
                ' Program does not come from Ods; every row imported here gets 0.
                dbComm2.Parameters.AddWithValue("@Program", 0)


                dbComm2.ExecuteNonQuery()
            Next dtOds
            ' Resets and hides the bar before the commit. When an exception occurs, these lines
            ' are skipped, and the bar keeps its last value and stays visible.
            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' From this point the delete and all the inserts take effect together.
            _tran.Commit()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        Finally
            ' Disposing closes the connection and rolls back a transaction that was not committed.
            ' The disposed object stays in _conn until the next import replaces it.
            If _conn IsNot Nothing Then _conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Replaces T_Operacie with the FoxPro table sezop, copying 22 columns. It uses the same
    ''' delete, read, insert and commit order as ImportOds and returns 1 or -1 in the same way.
    ''' </summary>
    Private Function ImportSezop() As Integer

        Try
            Dim dssezop As New DataSet
            Dim MachBase As Integer
            ' vyhladanie suboru s firmou
            Dim adresa As String
            adresa = AdrKalk()
            If adresa = "-1" Then Return -1

            ' pred vyplnenim kontrola - mazanie  

            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            ' As in ImportOds, the delete happens before the source is read, and a later
            ' failure leaves T_Operacie as it was.
            Dim sql As String = "delete T_Operacie "
            Dim dbComm As SqlClient.SqlCommand = _
                New SqlClient.SqlCommand(sql, _conn, _tran)
            dbComm.CommandType = CommandType.Text
            dbComm.ExecuteNonQuery()

            Dim connString As String = "Provider=VFPOLEDB;data source = " & AdrKalk() & ";"
            Using connection As New OleDb.OleDbConnection(connString)
                connection.ConnectionString = connString
                connection.Open()
                Dim query As String = "select * from sezop"
                Dim dataAdapter As New OleDb.OleDbDataAdapter(query, connString)
                Dim command As New OleDb.OleDbCommand(query, connection)
                dataAdapter.Fill(dssezop, "sezop")
            End Using
            MachBase = 0
            _eProgress.Caption = "Import operácii, tabuľka: sezop"
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' The bar is scaled to the sezop row count. As in ImportOds, the last value it shows
            ' during the loop is one less than Maximum.
            _RepositoryItemProgressBar1.Maximum = dssezop.Tables("sezop").Rows.Count

            Dim my_sql As String = ""
            For Each dtSezop As Object In dssezop.Tables("sezop").Rows
                _eProgress.EditValue = MachBase
                MachBase += 1
                Application.DoEvents()

                my_sql = "insert into T_Operacie "
                ' The column list and the parameter list must stay in the same order, because
                ' VALUES pairs them by position, not by name.
                my_sql += " ( Primary_id,Prikaz,Ip,Co,dop,str,pr,tym,tt,casn,mzdyn,cass,mzdys,naz,ukon,pozn,kh,tac,tbc,mac,mbc,tp)"
                my_sql += " VALUES "
                my_sql += " (@Primary_id,@Prikaz,@Ip,@Co,@dop,@str,@pr,@tym,@tt,@casn,@mzdyn,@cass,@mzdys,@naz,@ukon,@pozn,@kh,@tac,@tbc,@mac,@mbc,@tp)"
                Dim dbComm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand(my_sql, _conn, _tran)
                dbComm2.CommandType = CommandType.Text
                ' Primary_id is taken from the source row, so the imported keys are the sezop
                ' values and are not generated here.
                dbComm2.Parameters.AddWithValue("@Primary_id", dtSezop("Primary_id"))
                dbComm2.Parameters.AddWithValue("@Prikaz", dtSezop("Prikaz"))
                dbComm2.Parameters.AddWithValue("@Ip", dtSezop("Ip"))
                dbComm2.Parameters.AddWithValue("@Co", dtSezop("Co"))
                dbComm2.Parameters.AddWithValue("@dop", dtSezop("dop"))
                dbComm2.Parameters.AddWithValue("@str", dtSezop("str"))
                dbComm2.Parameters.AddWithValue("@pr", dtSezop("pr"))
                dbComm2.Parameters.AddWithValue("@tym", dtSezop("tym"))
                dbComm2.Parameters.AddWithValue("@tt", dtSezop("tt"))
                dbComm2.Parameters.AddWithValue("@casn", dtSezop("casn"))
                dbComm2.Parameters.AddWithValue("@mzdyn", dtSezop("mzdyn"))
                dbComm2.Parameters.AddWithValue("@cass", dtSezop("cass"))
                dbComm2.Parameters.AddWithValue("@mzdys", dtSezop("mzdys"))
                dbComm2.Parameters.AddWithValue("@naz", dtSezop("naz"))
                dbComm2.Parameters.AddWithValue("@ukon", dtSezop("ukon"))
                dbComm2.Parameters.AddWithValue("@pozn", dtSezop("pozn"))
                dbComm2.Parameters.AddWithValue("@kh", dtSezop("kh"))
                dbComm2.Parameters.AddWithValue("@tac", dtSezop("tac"))
                dbComm2.Parameters.AddWithValue("@tbc", dtSezop("tbc"))
                dbComm2.Parameters.AddWithValue("@mac", dtSezop("mac"))
                dbComm2.Parameters.AddWithValue("@mbc", dtSezop("mbc"))
                dbComm2.Parameters.AddWithValue("@tp", dtSezop("tp"))


                ' Failure on any row, such as a type that does not fit its column, jumps to Catch.
                ' The rows inserted before it are discarded with the transaction.
                dbComm2.ExecuteNonQuery()
            Next dtSezop
            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            _tran.Commit()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        Finally
            ' Runs on every exit path, including the early Return after a failed directory check,
            ' where _conn may still hold an earlier, already disposed connection.
            If _conn IsNot Nothing Then _conn.Dispose()
        End Try


    End Function

    ''' <summary>
    ''' Replaces T_Postupy with the twelve columns of the FoxPro table Sezpr, in the same order of
    ''' steps as the other table imports.
    ''' </summary>
    Private Function ImportSezpr() As Integer

        Try
            Dim dssezop As New DataSet
            Dim MachBase As Integer
            ' vyhladanie suboru s firmou
            Dim adresa As String
            adresa = AdrKalk()
            If adresa = "-1" Then Return -1

            ' pred vyplnenim kontrola - mazanie  

            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            ' Runs inside _tran on _conn; the read of Sezpr below uses a separate OLE DB
            ' connection that is not part of this transaction.
            Dim sql As String = "delete T_Postupy "
            Dim dbComm As SqlClient.SqlCommand = _
                New SqlClient.SqlCommand(sql, _conn, _tran)
            dbComm.CommandType = CommandType.Text
            dbComm.ExecuteNonQuery()

            Dim connString As String = "Provider=VFPOLEDB;data source = " & AdrKalk() & ";"
            Using connection As New OleDb.OleDbConnection(connString)
                connection.ConnectionString = connString
                connection.Open()
                Dim query As String = "select * from Sezpr"
                Dim dataAdapter As New OleDb.OleDbDataAdapter(query, connString)
                Dim command As New OleDb.OleDbCommand(query, connection)
                dataAdapter.Fill(dssezop, "Sezpr")
            End Using
            MachBase = 0
            _eProgress.Caption = "Import postupov, tabuľka: Sezpr"
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            ' Maximum follows the Sezpr row count, which is known only after Fill has loaded the
            ' whole table.
            _RepositoryItemProgressBar1.Maximum = dssezop.Tables("Sezpr").Rows.Count

            Dim my_sql As String = ""
            For Each dtSezpr As Object In dssezop.Tables("Sezpr").Rows
                _eProgress.EditValue = MachBase
                MachBase += 1
                Application.DoEvents()

                my_sql = "insert into T_Postupy "
                ' Twelve target columns, each filled from the Sezpr column of the same name.
                my_sql += " ( prikaz,ip,ks,naz,cv,casn,cass,mzdyn,mzdys,roz,hot,ksh )"
                my_sql += " VALUES "
                my_sql += " (@prikaz,@ip,@ks,@naz,@cv,@casn,@cass,@mzdyn,@mzdys,@roz,@hot,@ksh)"
                Dim dbComm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand(my_sql, _conn, _tran)
                dbComm2.CommandType = CommandType.Text
                dbComm2.Parameters.AddWithValue("@Prikaz", dtSezpr("Prikaz"))
                dbComm2.Parameters.AddWithValue("@Ip", dtSezpr("Ip"))
                dbComm2.Parameters.AddWithValue("@ks", dtSezpr("ks"))
                dbComm2.Parameters.AddWithValue("@naz", dtSezpr("naz"))
                dbComm2.Parameters.AddWithValue("@cv", dtSezpr("cv"))
                dbComm2.Parameters.AddWithValue("@casn", dtSezpr("casn"))
                dbComm2.Parameters.AddWithValue("@cass", dtSezpr("cass"))
                dbComm2.Parameters.AddWithValue("@mzdyn", dtSezpr("mzdyn"))
                dbComm2.Parameters.AddWithValue("@mzdys", dtSezpr("mzdys"))
                dbComm2.Parameters.AddWithValue("@roz", dtSezpr("roz"))
                dbComm2.Parameters.AddWithValue("@hot", dtSezpr("hot"))
                dbComm2.Parameters.AddWithValue("@ksh", dtSezpr("ksh"))


                ' Each insert is sent separately, so the import makes one round trip to the server
                ' per source row.
                dbComm2.ExecuteNonQuery()
            Next dtSezpr
            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            _tran.Commit()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        Finally
            If _conn IsNot Nothing Then _conn.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Loads the FoxPro table Prikaz and writes each row into T_Prikazy. It inserts through
    ''' PridajPrik when the order number is not found in a DataSet copy of T_Prikazy, and updates
    ''' through AktPrik when it is.
    ''' </summary>
    Private Function ImportPrikaz() As Integer

        Try
            Dim dssezop As New DataSet
            Dim MachBase As Integer
            ' vyhladanie suboru s firmou
            Dim adresa As String
            adresa = AdrKalk()
            If adresa = "-1" Then Return -1

            ' pred vyplnenim kontrola - mazanie  

            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            Dim sql As String = "delete T_Prikazy "
            Dim dbComm As SqlClient.SqlCommand = _
                New SqlClient.SqlCommand(sql, _conn, _tran)
            dbComm.CommandType = CommandType.Text
            dbComm.ExecuteNonQuery()

            Dim connString As String = "Provider=VFPOLEDB;data source = " & AdrKalk() & ";"
            Using connection As New OleDb.OleDbConnection(connString)
                connection.ConnectionString = connString
                connection.Open()
                Dim query As String = "select * from Prikaz"
                Dim dataAdapter As New OleDb.OleDbDataAdapter(query, connString)
                Dim command As New OleDb.OleDbCommand(query, connection)
                dataAdapter.Fill(dssezop, "Prikaz")
            End Using
            If dssezop.Tables.Contains("T_Prikazy") Then dssezop.Tables("T_Prikazy").Clear()
            Dim my_sql As String = ""
            Dim my_adapter As String = "SELECT * from T_Prikazy "
            ' The adapter's command is given _tran because SqlClient rejects a command on a
            ' connection with an open local transaction unless it joins that transaction.
            Dim dbAdapter As SqlClient.SqlDataAdapter = _
                New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand(my_adapter, _conn, _tran))

            ' Loads T_Prikazy, as this transaction sees it, into the same DataSet next to Prikaz;
            ' the loop then searches this copy instead of querying the server per row.
            dbAdapter.Fill(dssezop, "T_Prikazy")


            MachBase = 0
            _eProgress.Caption = "Import príkazov, tabuľka: Prikaz"
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            _RepositoryItemProgressBar1.Maximum = dssezop.Tables("Prikaz").Rows.Count

            For Each rikklc As Object In dssezop.Tables("Prikaz").Rows
                _eProgress.EditValue = MachBase
                MachBase += 1
                Application.DoEvents()
                Dim rows As DataRow()

                ' kontrola ci uz importovany
                rows = dssezop.Tables("T_Prikazy").Select("Prikaz='" & rikklc("prikaz") & "'")

                ' No match means a new order, which is inserted. Any match means the existing rows
                ' with that prikaz are updated.
                If rows.Count = 0 Then
                    ' PridajPrik and AktPrik catch their own exceptions and return -1. A failed
                    ' row therefore does not reach this method's Catch, and the loop goes on with
                    ' the next row.
                    PridajPrik(rikklc)
                Else
                    AktPrik(rikklc)
                End If
            Next rikklc
            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' Commits the delete together with every insert and update that PridajPrik and AktPrik
            ' ran on _tran.
            _tran.Commit()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        Finally
            If _conn IsNot Nothing Then _conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inserts one Prikaz row into T_Prikazy with thirteen columns. It uses _conn and _tran, so it
    ''' may run only while ImportPrikaz has them open.
    ''' </summary>
    Private Function PridajPrik(ByVal r As DataRow) As Integer
        Try

            Dim sql As String

            sql = "insert into T_Prikazy "
            sql += " ( prikaz,ucet,termin,datv,datk,schv,hod,mzdyn,hods,mzdys,roz,cenam,pop)"
            sql += " VALUES "
            sql += " (@prikaz,@ucet,@termin,@datv,@datk,@schv,@hod,@mzdyn,@hods,@mzdys,@roz,@cenam,@pop)"
            ' Created on the shared transaction, so the row becomes permanent only when
            ' ImportPrikaz commits.
            Dim iCom As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, _conn, _tran)
            iCom.CommandType = CommandType.Text
            iCom.Parameters.AddWithValue("@Prikaz", r("Prikaz"))
            iCom.Parameters.AddWithValue("@ucet", r("ucet"))
            iCom.Parameters.AddWithValue("@termin", r("termin"))
            iCom.Parameters.AddWithValue("@datv", r("datv"))
            iCom.Parameters.AddWithValue("@datk", r("datk"))
            iCom.Parameters.AddWithValue("@schv", r("schv"))
            iCom.Parameters.AddWithValue("@hod", r("hod"))
            iCom.Parameters.AddWithValue("@mzdyn", r("mzdyn"))
            iCom.Parameters.AddWithValue("@hods", r("hods"))
            iCom.Parameters.AddWithValue("@mzdys", r("mzdys"))
            iCom.Parameters.AddWithValue("@roz", r("roz"))
            iCom.Parameters.AddWithValue("@cenam", r("cenam"))
            iCom.Parameters.AddWithValue("@pop", r("pop"))



            iCom.ExecuteNonQuery()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Overwrites the twelve non-key columns of every T_Prikazy row whose prikaz equals that of the
    ''' source row. If no row matches, the update changes nothing and raises no error.
    ''' </summary>
    Private Function AktPrik(ByVal r As DataRow) As Integer
        Try

            Dim sql As String

            sql = "update T_Prikazy "
            sql += " set ucet=@ucet,termin=@termin,datv=@datv,datk=@datk,schv=@schv,hod=@hod,mzdyn=@mzdyn,hods=@hods,mzdys=@mzdys,roz=@roz,cenam=@cenam,pop=@pop "
            ' Prikaz serves only as the key in WHERE and is never changed by this update.
            sql += " where prikaz = @prikaz"
            Dim iCom As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, _conn, _tran)
            iCom.CommandType = CommandType.Text
            iCom.Parameters.AddWithValue("@Prikaz", r("Prikaz"))
            iCom.Parameters.AddWithValue("@ucet", r("ucet"))
            iCom.Parameters.AddWithValue("@termin", r("termin"))
            iCom.Parameters.AddWithValue("@datv", r("datv"))
            iCom.Parameters.AddWithValue("@datk", r("datk"))
            iCom.Parameters.AddWithValue("@schv", r("schv"))
            iCom.Parameters.AddWithValue("@hod", r("hod"))
            iCom.Parameters.AddWithValue("@mzdyn", r("mzdyn"))
            iCom.Parameters.AddWithValue("@hods", r("hods"))
            iCom.Parameters.AddWithValue("@mzdys", r("mzdys"))
            iCom.Parameters.AddWithValue("@roz", r("roz"))
            iCom.Parameters.AddWithValue("@cenam", r("cenam"))
            iCom.Parameters.AddWithValue("@pop", r("pop"))


            iCom.ExecuteNonQuery()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        End Try


    End Function
    ''' <summary>
    ''' Replaces T_Kalk_Pracoviska with the columns pr, nazov, por and tp of the FoxPro table
    ''' Pracovis, following the same delete, read, insert and commit order as the other imports.
    ''' </summary>
    Private Function ImportPracoviska() As Integer

        Try
            Dim dssezop As New DataSet
            Dim MachBase As Integer
            ' vyhladanie suboru s firmou
            Dim adresa As String
            adresa = AdrKalk()
            If adresa = "-1" Then Return -1

            ' pred vyplnenim kontrola - mazanie  

            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            ' The workplaces are cleared before the source is read; a failure after this
            ' point leaves the table as it was.
            Dim sql As String = "delete T_Kalk_Pracoviska "
            Dim dbComm As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, _conn, _tran)
            dbComm.CommandType = CommandType.Text
            dbComm.ExecuteNonQuery()

            Dim connString As String = "Provider=VFPOLEDB;data source = " & AdrKalk() & ";"
            Using connection As New OleDb.OleDbConnection(connString)
                connection.ConnectionString = connString
                connection.Open()
                ' Takes every column of Pracovis, but only four of them are copied by the insert
                ' below.
                Dim query As String = "select * from Pracovis"
                Dim dataAdapter As New OleDb.OleDbDataAdapter(query, connString)
                Dim command As New OleDb.OleDbCommand(query, connection)
                dataAdapter.Fill(dssezop, "Pracovis")
            End Using
            MachBase = 0
            _eProgress.Caption = "Import pracovísk, tabuľka: Pracovis"
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            _RepositoryItemProgressBar1.Maximum = dssezop.Tables("Pracovis").Rows.Count

            Dim my_sql As String = ""
            ' The loop variable keeps the name dtSezpr, but here it holds rows of Pracovis.
            For Each dtSezpr As Object In dssezop.Tables("Pracovis").Rows
                _eProgress.EditValue = MachBase
                MachBase += 1
                Application.DoEvents()

                my_sql = "insert into T_Kalk_Pracoviska "
                my_sql += " ( pr,nazov,por,tp)"
                my_sql += " VALUES "
                my_sql += " (@pr,@nazov,@por,@tp)"
                Dim dbComm2 As SqlClient.SqlCommand = New SqlClient.SqlCommand(my_sql, _conn, _tran)
                dbComm2.CommandType = CommandType.Text
                dbComm2.Parameters.AddWithValue("@pr", dtSezpr("pr"))
                dbComm2.Parameters.AddWithValue("@nazov", dtSezpr("nazov"))
                dbComm2.Parameters.AddWithValue("@por", dtSezpr("por"))
                dbComm2.Parameters.AddWithValue("@tp", dtSezpr("tp"))


                dbComm2.ExecuteNonQuery()
            Next dtSezpr
            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' A commit reached with zero source rows still keeps the delete, and the table is left
            ' empty.
            _tran.Commit()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)

            Return -1
        Finally
            ' Closes the connection on every path. Without a commit before this point, the delete
            ' of T_Kalk_Pracoviska is undone.
            If _conn IsNot Nothing Then _conn.Dispose()
        End Try

    End Function
End Class
