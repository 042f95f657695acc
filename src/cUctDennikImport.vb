' Rebuilds one year of the local journal table T_UctDennik from the pUD tables of two company
' databases, inside one transaction. StartImportUD writes a running-import mark, opens the
' connection and transaction kept in _conn and _tran, and deletes the year's rows. It then calls
' ImpUctDennik for company 1 and then company 2; each call reads that company's rows for the year
' and passes each row to PridajPohyb, which inserts it on the shared transaction while the
' progress bar advances. Once both companies are imported, the update time is stamped and the
' transaction is committed. The running mark is cleared in Finally, but only if this call set it.
' PorovnajPohyb compares two rows by DatSave, and AktPohyb overwrites a single row on its own
' connection.
Imports System.Data.SqlClient
Public Class cUctDennikImport
    ''' <summary>
    ''' Bar item given to the constructor; ImpUctDennik sets its caption, visibility and EditValue
    ''' for each company pass.
    ''' </summary>
    Dim _eProgress As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Progress bar whose Maximum is reset to each company's row count, so the bar fills once per
    ''' company.
    ''' </summary>
    Dim _RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' Becomes 1 only after this run has written the running mark, so Finally clears the mark only
    ''' in that case. An early Return 0, or a failure before the mark is written, leaves another
    ''' user's mark in place.
    ''' </summary>
    Dim ZapI As Integer = 0
    ''' <summary>
    ''' Shared by StartImportUD and PridajPohyb; PridajPohyb works only after StartImportUD has
    ''' opened the connection and begun the transaction.
    ''' </summary>
    Dim _conn As SqlConnection
    Dim _tran As SqlTransaction



    ''' <summary>
    ''' Returns 1 when the run finished, 0 when the user declined to run alongside another import,
    ''' and -1 when a company's connection string is missing or its import fails, or on another
    ''' exception; only 1 commits the run. Per-row errors are shown inside PridajPohyb, so they
    ''' still end in 1.
    ''' </summary>
    Public Function StartImportUD(r As Integer) As Integer
        ' Reset on every call so that an earlier run's value cannot make Finally clear a mark this
        ' run never wrote.
        ZapI = 0
        Try
            ' Row 0 of the running-import check carries the flag, the user and the start time.
            ' Answering Yes deletes that mark and continues; answering No returns 0 before
            ' anything is written.
            If M_Rozne.KontrBeziImport.Rows(0).Item("Bezi") = True Then
                Dim vysledok As Boolean
                vysledok = DevExpress.XtraEditors.XtraMessageBox.Show("Už beží nejaký import. Kto začal import: " & M_Rozne.KontrBeziImport.Rows(0).Item("Kto") & ", začaté: " & M_Rozne.KontrBeziImport.Rows(0).Item("Kedy") & " Chcete pokračovať? Je to nebezpečné", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes

                If vysledok = True Then
                    M_Rozne.VymazBeziImport()
                Else
                    Return 0
                End If
            End If
            ' If writing the mark throws, ZapI stays 0 and the Catch returns -1 without clearing
            ' anything.
            M_Rozne.ZapisBeziImport(True, F_Main.LoginUser.KodUser, M_Rozne.datetime_server, System.Environment.MachineName)
            ZapI = 1

            ' The numbers 1 and 2 picked here are the same values passed as Spol to ImpUctDennik,
            ' which then stores them in Spolocnost.
            Dim master As String = M_Rozne.GetPripRetPohoda(1, r)
            Dim agacr As String = M_Rozne.GetPripRetPohoda(2, r)
            Dim vystup As String
            ' The whole year is removed in the run's transaction, which is committed only after
            ' both companies and the update time are written; any other way out rolls it back.
            vystup = "delete T_UctDennik where year(datum)=@rok "
            _conn = New SqlConnection(My.Settings.ConnString)
            _conn.Open()
            _tran = _conn.BeginTransaction()
            Dim cmd As New SqlCommand(vystup, _conn, _tran)
            ' Passed as an Integer, so for r = 2023 every row dated in 2023 is deleted, for both
            ' companies together.
            cmd.Parameters.AddWithValue("@rok", r)
            cmd.CommandType = Data.CommandType.Text
            cmd.ExecuteNonQuery()

            ' An empty connection string stops the run, so neither company is imported and the
            ' year's rows stay as they were.
            If Not M_Rozne.prazdna(master) Then
                ImpUctDennik(master, 1, r)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Bravelix s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If

            If Not M_Rozne.prazdna(agacr) Then
                ImpUctDennik(agacr, 2, r)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre ZALTEZA s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If

            Dim vystup1 As String
            ' The row with KodAkt = 0 is stamped on the same transaction, so the new time becomes
            ' visible only together with the committed rows.
            vystup1 = "update T_CasAktualizacie set UctDennik = @UctDennik where KodAkt = 0 "
            cmd = New SqlCommand(vystup1, _conn, _tran)
            cmd.Parameters.AddWithValue("@UctDennik", M_Rozne.datetime_server)
            cmd.CommandType = Data.CommandType.Text
            cmd.ExecuteNonQuery()
            _tran.Commit()
            Return 1
        Catch ex As Exception
            ' The error is shown with the method name; because Commit is never reached, the delete
            ' and every insert are undone when the connection is disposed.
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        Finally
            ' Disposing the connection rolls back a run that was not committed.
            If _conn IsNot Nothing Then _conn.Dispose()
            ' Runs after both success and failure, so the mark does not outlive the run.
            If ZapI = 1 Then
                M_Rozne.VymazBeziImport()
            End If
        End Try
    End Function

    ''' <summary>
    ''' r arrives as an Integer year and is converted to String here. Errors go up to
    ''' StartImportUD, which shows them and rolls the run back.
    ''' </summary>
    Private Sub ImpUctDennik(ByVal sstring As String, ByVal Spol As Integer, r As String)
        Dim ds As New DataSet
        If ds.Tables.Contains("pUD") = True Then
            ds.Tables("pUD").Clear()
        End If
        ' The source connection closes right after Fill; all rows are held in memory while they
        ' are inserted into the local database.
        Using conn As SqlConnection = New SqlConnection(sstring)
            Dim StrSql_U As String
            conn.Open()

            StrSql_U = "select * "
            StrSql_U &= " from dbo.pUD where year(Datum) = @rok "
            Dim da As New SqlDataAdapter(StrSql_U, conn)
            da.SelectCommand.Parameters.AddWithValue("rok", r)
            da.Fill(ds, "pUD")
        End Using
        Dim Pocitadlo As Integer

        ' With 3 rows, Maximum is 3 and the bar shows 0, 1 and 2 before each insert, then drops
        ' back to 0 after the loop.
        Dim pocet As Integer = ds.Tables("pUD").Rows.Count
        _RepositoryItemProgressBar1.Maximum = pocet
        Dim r_sampInformPohoda As DataRow
        Pocitadlo = 0
        _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        _eProgress.Caption = "Import účtovného denníka pre rok: " & r.ToString & ", " & M_Rozne.SpolText(Spol)
        For Each r_sampInformPohoda In ds.Tables("pUD").Rows
            _eProgress.EditValue = Pocitadlo
            Pocitadlo = Pocitadlo + 1
            ' Lets the window repaint the progress bar during the long loop; it also processes
            ' other pending UI input while the transaction stays open.
            System.Windows.Forms.Application.DoEvents()
            ' The result is not checked, so after a failed insert the loop moves on to the next
            ' row.
            PridajPohyb(r_sampInformPohoda, Spol)
        Next
        ' Resetting and hiding the bar here means the next company's pass starts at zero under its
        ' own caption.
        _eProgress.EditValue = 0
        _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub


    ''' <summary>
    ''' Inserts on the run's connection and transaction. Spolocnost is stored with ID so that equal
    ''' IDs from the two companies can coexist.
    ''' </summary>
    Private Function PridajPohyb(ByVal r As DataRow, ByVal Spol As Integer) As Integer
        Try


            Dim vystup As String
            vystup = "insert into T_UctDennik "
            vystup &= "( Spolocnost ,ID, Datum,DAtZdPln,Cislo, SText, UMD,UD, Kc, CisloZAK, ParSym,ParSym2,RefAD,Firma,ParICO,DatCreate,DatSave)"
            vystup &= " values (@Spolocnost,@ID, @Datum,@DAtZdPln,@Cislo, @SText, @UMD,@UD, @Kc, @CisloZAK, @ParSym,@ParSym2,@RefAD,@Firma,@ParICO,@DatCreate,@DatSave)"

            ' Relies on _conn and _tran from StartImportUD; the insert becomes permanent only when
            ' that transaction commits.
            Dim cmd As New SqlCommand(vystup, _conn, _tran)
            cmd.CommandType = Data.CommandType.Text
            cmd.Parameters.AddWithValue("@Spolocnost", Spol)
            ' Values are copied from the pUD row as they are; a DBNull column is sent as SQL NULL.
            cmd.Parameters.AddWithValue("@ID", r.Item("ID"))
            cmd.Parameters.AddWithValue("@Datum", r.Item("Datum"))
            cmd.Parameters.AddWithValue("@DAtZdPln", r.Item("DAtZdPln"))
            cmd.Parameters.AddWithValue("@Cislo", r.Item("Cislo"))
            cmd.Parameters.AddWithValue("@SText", r.Item("SText"))
            cmd.Parameters.AddWithValue("@UMD", r.Item("UMD"))
            cmd.Parameters.AddWithValue("@UD", r.Item("UD"))
            cmd.Parameters.AddWithValue("@Kc", r.Item("Kc"))
            cmd.Parameters.AddWithValue("@CisloZAK", r.Item("CisloZAK"))
            cmd.Parameters.AddWithValue("@ParSym", r.Item("ParSym"))
            cmd.Parameters.AddWithValue("@ParSym2", r.Item("ParSym2"))
            cmd.Parameters.AddWithValue("@RefAD", r.Item("RefAD"))
            cmd.Parameters.AddWithValue("@Firma", r.Item("Firma"))
            cmd.Parameters.AddWithValue("@ParICO", r.Item("ParICO"))
            cmd.Parameters.AddWithValue("@DatCreate", r.Item("DatCreate"))
            cmd.Parameters.AddWithValue("@DatSave", r.Item("DatSave"))

            cmd.ExecuteNonQuery()
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Returns 2 when the source row's DatSave is later than the local one, 1 when they are equal,
    ''' and 3 when it is earlier. It returns 0 when the source DatSave is empty or when a comparison
    ''' throws. For example, a source time of 10:05 against a local time of 10:00 gives 2.
    ''' </summary>
    Private Function PorovnajPohyb(ByVal rPohoda As DataRow, ByVal rPohyb As DataRow) As Integer
        Try

            If Not M_Rozne.prazdna(rPohoda.Item("DatSave")) Then

                If rPohoda.Item("DatSave") > rPohyb.Item("DatSave") Then
                    Return 2
                End If

                If rPohoda.Item("DatSave") = rPohyb.Item("DatSave") Then
                    Return 1
                End If

                If rPohoda.Item("DatSave") < rPohyb.Item("DatSave") Then
                    Return 3
                End If
                Return 0
            Else
                Return 0
            End If
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Opens its own connection without the run's transaction, so its update commits at once and is
    ''' not undone by a rollback in StartImportUD.
    ''' </summary>
    Private Function AktPohyb(ByVal r As DataRow, ByVal Spol As Integer) As Integer
        Try


            Using conn As SqlConnection = New SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim vystup As String
                vystup = "update T_UctDennik "
                vystup &= " set  Datum=@Datum,DAtZdPln=@DAtZdPln,Cislo=@Cislo, SText=@SText, UMD=@UMD,UD=@UD, Kc=@Kc, CisloZAK=@CisloZAK, ParSym=@ParSym,ParSym2=@ParSym2,RefAD=@RefAD,Firma=@Firma,ParICO=@ParICO,DatCreate=@DatCreate,DatSave=@DatSave"
                ' A row is matched by ID and company together, in the same way PridajPohyb keys
                ' rows.
                vystup &= " where id = @id and Spolocnost = @Spolocnost"
                Dim cmd As New SqlCommand(vystup, conn)
                cmd.CommandType = Data.CommandType.Text
                cmd.Parameters.AddWithValue("@ID", r.Item("ID"))
                cmd.Parameters.AddWithValue("@Datum", r.Item("Datum"))
                cmd.Parameters.AddWithValue("@DAtZdPln", r.Item("DAtZdPln"))
                cmd.Parameters.AddWithValue("@Cislo", r.Item("Cislo"))
                cmd.Parameters.AddWithValue("@SText", r.Item("SText"))
                cmd.Parameters.AddWithValue("@UMD", r.Item("UMD"))
                cmd.Parameters.AddWithValue("@UD", r.Item("UD"))
                cmd.Parameters.AddWithValue("@Kc", r.Item("Kc"))
                cmd.Parameters.AddWithValue("@CisloZAK", r.Item("CisloZAK"))
                cmd.Parameters.AddWithValue("@ParSym", r.Item("ParSym"))
                cmd.Parameters.AddWithValue("@ParSym2", r.Item("ParSym2"))
                cmd.Parameters.AddWithValue("@RefAD", r.Item("RefAD"))
                cmd.Parameters.AddWithValue("@Firma", r.Item("Firma"))
                cmd.Parameters.AddWithValue("@ParICO", r.Item("ParICO"))
                cmd.Parameters.AddWithValue("@DatCreate", r.Item("DatCreate"))
                cmd.Parameters.AddWithValue("@DatSave", r.Item("DatSave"))
                cmd.Parameters.AddWithValue("@Spolocnost", Spol)
                cmd.ExecuteNonQuery()
            End Using
            ' Returns 1 even when no row matched, because the affected-row count is not checked.
            Return 1
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Both controls are used by ImpUctDennik without a null check. If either is Nothing, the first
    ''' company pass throws, and StartImportUD reports the error and returns -1.
    ''' </summary>
    Public Sub New(ByVal ep As DevExpress.XtraBars.BarEditItem, ByVal rp As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)
        _eProgress = ep
        _RepositoryItemProgressBar1 = rp
    End Sub
End Class
