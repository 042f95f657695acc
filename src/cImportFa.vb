' Imports one year of invoices from two source databases into T_Fa on the main database, one
' company at a time. StartImportFa sets a shared "import running" flag and opens _conn and _tran.
' Inside that transaction it deletes the year's rows and calls ImpFa once per company. ImpFa reads
' the source FA rows and hands each one to PridajFa, which inserts it on the shared _conn/_tran
' and asks ZaradDoAgendy for its Agenda value. The progress controls passed to the constructor are
' updated row by row during ImpFa.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Public Class cImportFa

    ''' <summary>
    ''' Bar item made visible during ImpFa; its caption names the year and company, and its
    ''' EditValue tracks the current row.
    ''' </summary>
    Private _eProgress As BarEditItem
    ''' <summary>
    ''' Progress bar repository whose Maximum ImpFa sets to the source row count.
    ''' </summary>
    Private _RepositoryItemProgressBar1 As RepositoryItemProgressBar
    ''' <summary>
    ''' Opened only by StartImportFa; PridajFa builds its commands on it, so PridajFa must run
    ''' inside a StartImportFa call.
    ''' </summary>
    Private _conn As SqlClient.SqlConnection
    ''' <summary>
    ''' Transaction that PridajFa's inserts join; AktFa opens its own connection and does not use
    ''' it.
    ''' </summary>
    Private _tran As SqlClient.SqlTransaction
    ''' <summary>
    ''' Becomes 1 only after this run has written the running flag, so Finally clears only a flag
    ''' this run set. When the user declines at the prompt, it stays 0 and the other run's flag is
    ''' kept.
    ''' </summary>
    Dim ZapI As Integer = 0
    ''' <summary>
    ''' ID of the row PridajFa is inserting, appended to its error message.
    ''' </summary>
    Dim temp As Object

    ''' <summary>
    ''' r is the year. Returns 1 after commit, 0 when the user declines to run beside another
    ''' import, and -1 on any failure.
    ''' </summary>
    Public Function StartImportFa(ByVal r As Integer) As Integer
        ZapI = 0
        Try
            ' When another import is flagged, a Yes answer clears that flag and this run goes on;
            ' any other answer leaves the flag untouched and returns 0.
            If KontrBeziImport.Rows(0).Item("Bezi") = True Then
                Dim q As Boolean = XtraMessageBox.Show("Už beží nejaký import. Kto začal import: " & KontrBeziImport.Rows(0).Item("Kto") & ", začaté: " & KontrBeziImport.Rows(0).Item("Kedy") & " Chcete pokračovať? Je to nebezpečné", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
                If q Then
                    VymazBeziImport()
                Else
                    Return 0
                End If
            End If

            ' Records the user code, server time and machine name for the prompt that other users
            ' see.
            ZapisBeziImport(True, F_Main.LoginUser.KodUser, datetime_server(), Environment.MachineName)
            ZapI = 1

            ' Connection strings for companies 1 and 2 are fetched before the transaction, but an
            ' empty one is only reported after the delete, so that delete is rolled back.
            Dim iString As String = GetPripRetPohoda(1, r)
            Dim iString2 As String = GetPripRetPohoda(2, r)

            ' The delete, both companies' inserts and the import time are one transaction: a run
            ' that does not reach Return 1 is rolled back when Finally disposes _conn.
            _conn = New SqlClient.SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            ' Deletes both companies' rows for year r by DatZdPln, the same column ImpFa filters
            ' on, so the year is replaced as a whole rather than merged.
            Dim strsqldel As String = "delete T_Fa where year(DatZdPln)=@rok "
            Dim sqlcommand As New SqlClient.SqlCommand(strsqldel, _conn, _tran)
            sqlcommand.Parameters.AddWithValue("@rok", r)
            sqlcommand.CommandType = CommandType.Text
            sqlcommand.ExecuteNonQuery()

            If Not prazdna(iString) Then
                ' A -1 from the first company stops the run before the second company is read, and
                ' the year's deleted invoices come back with the rollback.
                If ImpFa(iString, 1, r) = -1 Then Return -1
            Else
                XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Alfa s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If

            ' Company 2 is imported only after company 1 has returned something other than -1.
            If Not prazdna(iString2) Then
                If ImpFa(iString2, 2, r) = -1 Then Return -1 'koniec
            Else
                XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Beta s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If

            'Tu uložiť do Casov aktualizacii posledny datum importu pre faktury
            ' Only the KodAkt = 0 row holds the last invoice import time. The value comes from
            ' datetime_server, not the local clock.
            Dim strsqleditdatum As String = "update T_CasAktualizacie set fakt = @fakt where KodAkt = 0 "
            Dim sqlcmd As New SqlClient.SqlCommand(strsqleditdatum, _conn, _tran)
            sqlcmd.Parameters.AddWithValue("@fakt", datetime_server())
            sqlcmd.CommandType = CommandType.Text
            sqlcmd.ExecuteNonQuery()


            'konec tu ulozit
            _tran.Commit()
            ' Returned after Commit, so 1 always means both companies and the import time were
            ' saved.
            Return 1

        Catch ex As Exception
            ' The error is shown before returning -1; Finally still disposes the connection and
            ' clears the flag.
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString)
            Return -1
        Finally
            ' Finally runs on every Return and on exceptions, so an uncommitted run is rolled back
            ' and this run's flag is cleared whichever way the method leaves.
            If _conn IsNot Nothing Then _conn.Dispose()
            If ZapI = 1 Then VymazBeziImport()
        End Try
    End Function

    ''' <summary>
    ''' r arrives as a String converted from the caller's Integer year. Returns 1 once every row has
    ''' been passed to PridajFa, and -1 on a read or UI failure.
    ''' </summary>
    Private Function ImpFa(ByVal sstring As String, ByVal Spol As Integer, ByVal r As String) As Integer
        Try

            Dim dsP As New DataSet
            Dim iRPP As Integer
            Dim i As Integer

            If dsP.Tables.Contains("Fa") Then
                dsP.Tables("Fa").Clear()
            End If

            ' The source connection is closed before any insert begins, so only the main
            ' connection is held during the loop.
            Using sqlconn As New SqlClient.SqlConnection(sstring)
                sqlconn.Open()

                Dim strsql As String = "select * "
                strsql += " from dbo.FA where year(DatZdPln) = @rok"

                Dim sqldadapte As New SqlClient.SqlDataAdapter(strsql, sqlconn)
                sqldadapte.SelectCommand.Parameters.AddWithValue("rok", r)
                sqldadapte.Fill(dsP, "FA")
            End Using

            iRPP = dsP.Tables("FA").Rows.Count ' pocet zaznamov v subore z pohody
            ' EditValue is set before i is incremented, so with 3 rows the bar shows 0, 1 and 2,
            ' then resets to 0.
            _RepositoryItemProgressBar1.Maximum = iRPP
            i = 0


            _eProgress.Visibility = BarItemVisibility.Always
            _eProgress.Caption = "Import faktúr pre rok: " + r.ToString + ", " + SpolText(Spol)


            For Each row As DataRow In dsP.Tables("FA").Rows

                _eProgress.EditValue = i
                i += 1
                ' Lets the UI repaint between rows; it also processes user input while the
                ' transaction is open.
                Application.DoEvents()

                ' Spol tags each row with its company, so both companies' invoices share T_Fa.
                PridajFa(row, Spol)

            Next


            _eProgress.EditValue = 0
            _eProgress.Visibility = BarItemVisibility.Never

            Return 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Compares the DatSave values of a source row and a T_Fa row. It returns 2 when the source is
    ''' newer, 1 when they are equal, 3 when the source is older, and 0 when either value is empty
    ''' or the comparison throws.
    ''' </summary>
    Private Function PorovnajFa(ByVal rPohoda As DataRow, ByVal rFa As DataRow) As Integer

        Try
            If Not prazdna(rPohoda.Item("DatSave")) And Not prazdna(rFa.Item("DatSave")) Then

                If rPohoda.Item("DatSave") > rFa.Item("DatSave") Then
                    Return 2
                ElseIf rPohoda.Item("DatSave") = rFa.Item("DatSave") Then
                    Return 1
                ElseIf rPohoda.Item("DatSave") < rFa.Item("DatSave") Then
                    Return 3
                Else
                    Return 0
                End If
            Else
                Return 0
            End If

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Spol is concatenated as an Integer, so only digits enter the SQL text; every other value is
    ''' a parameter. Only Cislo, VarSym and Stext turn empty values into DBNull; the rest are passed
    ''' as read. Returns 1 on success and 0 on failure.
    ''' </summary>
    Private Function PridajFa(ByVal r As DataRow, ByVal Spol As Integer) As Integer

        Try
            ' Stored first so the error message can name the row even when a later step fails.
            temp = r.Item("ID")
            Dim strsqlINsert As String = "insert into T_Fa "

            strsqlINsert += "( Spol ,ID, CisloZak,Cislo,VarSym,Stext,Datum, DatUcP,DatSplat,DatStorn,DatLikv,DatZdPln,Kc0, Kc1,KcDPH1,Kc2,KcDPH2,Kc3,KcDPH3,KcZaloha,KcCelkem,KcLikv,CisloObj,RefAD,RefADDod,Firma,DatCreate,DatSave,Pozn,Agenda)"
            strsqlINsert += " values (" + CStr(Spol) + ",@ID,@CisloZak,@Cislo,@VarSym,@Stext,@Datum, @DatUcP,@DatSplat,@DatStorn,@DatLikv,@DatZdPln,@Kc0, @Kc1,@KcDPH1,@Kc2,@KcDPH2,@Kc3,@KcDPH3,@KcZaloha,@KcCelkem,@KcLikv,@CisloObj,@RefAD,@RefADDod,@Firma,@DatCreate,@DatSave,@Pozn,@Agenda)"

            Dim sqlcomman As New SqlClient.SqlCommand(strsqlINsert, _conn, _tran)
            sqlcomman.CommandType = CommandType.Text

            sqlcomman.Parameters.AddWithValue("@ID", r.Item("ID"))
            sqlcomman.Parameters.AddWithValue("@CisloZak", r.Item("CisloZak"))
            sqlcomman.Parameters.AddWithValue("@Cislo", IIf(prazdna(r.Item("Cislo")), DBNull.Value, r.Item("Cislo")))
            sqlcomman.Parameters.AddWithValue("@VarSym", IIf(prazdna(r.Item("VarSym")), DBNull.Value, r.Item("VarSym")))
            sqlcomman.Parameters.AddWithValue("@Stext", IIf(prazdna(r.Item("Stext")), DBNull.Value, r.Item("Stext")))
            sqlcomman.Parameters.AddWithValue("@Datum", r.Item("Datum"))
            sqlcomman.Parameters.AddWithValue("@DatUcP", r.Item("DatUcP"))
            sqlcomman.Parameters.AddWithValue("@DatSplat", r.Item("DatSplat"))
            sqlcomman.Parameters.AddWithValue("@DatStorn", r.Item("DatStorn"))
            sqlcomman.Parameters.AddWithValue("@DatLikv", r.Item("DatLikv"))
            sqlcomman.Parameters.AddWithValue("@DatZdPln", r.Item("DatZdPln"))
            sqlcomman.Parameters.AddWithValue("@Kc0", r.Item("Kc0"))
            sqlcomman.Parameters.AddWithValue("@Kc1", r.Item("Kc1"))
            sqlcomman.Parameters.AddWithValue("@KcDPH1", r.Item("KcDPH1"))
            sqlcomman.Parameters.AddWithValue("@Kc2", r.Item("Kc2"))
            sqlcomman.Parameters.AddWithValue("@KcDPH2", r.Item("KcDPH2"))
            sqlcomman.Parameters.AddWithValue("@Kc3", r.Item("Kc3"))
            sqlcomman.Parameters.AddWithValue("@KcDPH3", r.Item("KcDPH3"))
            sqlcomman.Parameters.AddWithValue("@KcZaloha", r.Item("KcZaloha"))
            sqlcomman.Parameters.AddWithValue("@KcCelkem", r.Item("KcCelkem"))
            sqlcomman.Parameters.AddWithValue("@KcLikv", r.Item("KcLikv"))
            sqlcomman.Parameters.AddWithValue("@CisloObj", r.Item("CisloObj"))
            sqlcomman.Parameters.AddWithValue("@RefAD", r.Item("RefAD"))
            sqlcomman.Parameters.AddWithValue("@RefADDod", r.Item("RefADDod"))
            sqlcomman.Parameters.AddWithValue("@Firma", r.Item("Firma"))
            sqlcomman.Parameters.AddWithValue("@DatCreate", r.Item("DatCreate"))
            sqlcomman.Parameters.AddWithValue("@DatSave", r.Item("DatSave"))
            sqlcomman.Parameters.AddWithValue("@Pozn", r.Item("Pozn"))


            '####### Zara x do Agendy#####
            Dim q As Object = ZaradDoAgendy(r.Item("Cislo"), Year(r.Item("DatUcP")), Spol)
            ' q is an Object; -1 means no agenda was found and stores NULL, and anything else is
            ' stored as found.
            If q <> -1 Then 'vratil sa kod pohodacisloradu
                sqlcomman.Parameters.AddWithValue("@Agenda", q)
            Else
                sqlcomman.Parameters.AddWithValue("@Agenda", DBNull.Value)
            End If
            '#######


            sqlcomman.ExecuteNonQuery()

            Return 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString + " Temp: " + temp.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Updates the T_Fa row matched by id and Spol on its own connection, outside _tran, so the
    ''' change commits on its own. Unlike PridajFa, it passes Cislo, VarSym and Stext without
    ''' converting empty values to DBNull.
    ''' </summary>
    Private Function AktFa(ByVal r As DataRow, ByVal Spol As Integer) As Integer
        Try
            Using sqlconn As New SqlClient.SqlConnection(My.Settings.ConnString)
                sqlconn.Open()
                Dim strsqlINsert As String = "update T_Fa "
                strsqlINsert += "set  Spol = @Spol ,ID= @ID, CisloZak= @CisloZak,Cislo = @Cislo,VarSym= @VarSym,Stext= @Stext,Datum= @Datum, DatUcP= @DatUcP,DatSplat= @DatSplat,DatStorn= @DatStorn, "
                strsqlINsert += " DatLikv= @DatLikv,DatZdPln= @DatZdPln,Kc0= @Kc0, Kc1= @Kc1,KcDPH1= @KcDPH1,Kc2= @Kc2,KcDPH2= @KcDPH2,Kc3= @Kc3,KcDPH3= @KcDPH3,KcZaloha= @KcZaloha, "
                strsqlINsert += "KcCelkem= @KcCelkem,KcLikv= @KcLikv,CisloObj= @CisloObj,RefAD= @RefAD,RefADDod= @RefADDod,Firma= @Firma,DatCreate= @DatCreate,DatSave= @DatSave,Pozn= @Pozn,Agenda=@Agenda"
                strsqlINsert += " where id = @id and Spol = @Spol"

                Dim sqlcomman As New SqlClient.SqlCommand(strsqlINsert, sqlconn)
                sqlcomman.CommandType = CommandType.Text

                sqlcomman.Parameters.AddWithValue("@ID", r.Item("ID"))
                sqlcomman.Parameters.AddWithValue("@CisloZak", r.Item("CisloZak"))
                sqlcomman.Parameters.AddWithValue("@Cislo", r.Item("Cislo"))
                sqlcomman.Parameters.AddWithValue("@VarSym", r.Item("VarSym"))
                sqlcomman.Parameters.AddWithValue("@Stext", r.Item("Stext"))
                sqlcomman.Parameters.AddWithValue("@Datum", r.Item("Datum"))
                sqlcomman.Parameters.AddWithValue("@DatUcP", r.Item("DatUcP"))
                sqlcomman.Parameters.AddWithValue("@DatSplat", r.Item("DatSplat"))
                sqlcomman.Parameters.AddWithValue("@DatStorn", r.Item("DatStorn"))
                sqlcomman.Parameters.AddWithValue("@DatLikv", r.Item("DatLikv"))
                sqlcomman.Parameters.AddWithValue("@DatZdPln", r.Item("DatZdPln"))
                sqlcomman.Parameters.AddWithValue("@Kc0", r.Item("Kc0"))
                sqlcomman.Parameters.AddWithValue("@Kc1", r.Item("Kc1"))
                sqlcomman.Parameters.AddWithValue("@KcDPH1", r.Item("KcDPH1"))
                sqlcomman.Parameters.AddWithValue("@Kc2", r.Item("Kc2"))
                sqlcomman.Parameters.AddWithValue("@KcDPH2", r.Item("KcDPH2"))
                sqlcomman.Parameters.AddWithValue("@Kc3", r.Item("Kc3"))
                sqlcomman.Parameters.AddWithValue("@KcDPH3", r.Item("KcDPH3"))
                sqlcomman.Parameters.AddWithValue("@KcZaloha", r.Item("KcZaloha"))
                sqlcomman.Parameters.AddWithValue("@KcCelkem", r.Item("KcCelkem"))
                sqlcomman.Parameters.AddWithValue("@KcLikv", r.Item("KcLikv"))
                sqlcomman.Parameters.AddWithValue("@CisloObj", r.Item("CisloObj"))
                sqlcomman.Parameters.AddWithValue("@RefAD", r.Item("RefAD"))
                sqlcomman.Parameters.AddWithValue("@RefADDod", r.Item("RefADDod"))
                sqlcomman.Parameters.AddWithValue("@Firma", r.Item("Firma"))
                sqlcomman.Parameters.AddWithValue("@DatCreate", r.Item("DatCreate"))
                sqlcomman.Parameters.AddWithValue("@DatSave", r.Item("DatSave"))
                sqlcomman.Parameters.AddWithValue("@Pozn", r.Item("Pozn"))
                sqlcomman.Parameters.AddWithValue("@Spol", Spol)

                '####### Zara x do Agendy#####
                Dim q As Integer = ZaradDoAgendy(r.Item("Cislo"), Year(r.Item("DatUcP")), Spol)
                If q <> -1 Then 'vratil sa kod pohodacisloradu
                    sqlcomman.Parameters.AddWithValue("@Agenda", q)
                Else
                    sqlcomman.Parameters.AddWithValue("@Agenda", DBNull.Value)
                End If
                '#######

                sqlcomman.ExecuteNonQuery()
            End Using

            Return 1

        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Both controls must be set before ImpFa runs, since it writes to them without checks.
    ''' </summary>
    Sub New(ep As BarEditItem, rp As RepositoryItemProgressBar)
        _eProgress = ep
        _RepositoryItemProgressBar1 = rp
    End Sub


    ''' <summary>
    ''' Returns the Agenda from T_Cis_CisRadyFa for the invoice's series, or -1. The series code is
    ''' the two characters at index 2 of Cislo, so "FA12001" gives "12".
    ''' </summary>
    Private Function ZaradDoAgendy(Cislo As Object, rok As Integer, Spol As Integer) As Object
        Try
            ' An empty number has no series code, so it returns -1 without a lookup.
            If prazdna(Cislo) Then Return -1

            ' A Cislo shorter than four characters throws here; the catch shows the error and
            ' returns -1, so the row gets a NULL agenda.
            Dim textkod As String = Cislo.Substring(2, 2)
            If Not prazdna(textkod) Then
                ' rok and Spol are Integers, and the text code has its quotes doubled before it is
                ' placed in the filter.
                Dim vrat As Object = hodn_z_tab("T_Cis_CisRadyFa", "Agenda", "Rok = " & rok & " and TextKod = '" & textkod.Replace("'", "''") & "' and Spol = " & Spol)
                If Not prazdna(vrat) Then
                    Return vrat
                Else
                    Return -1
                End If
            End If
            Return -1
        Catch ex As Exception
            zobr_chybu(Reflection.MethodInfo.GetCurrentMethod.Name + vbNewLine + vbNewLine + ex.ToString)
            Return -1
        End Try
    End Function


End Class
