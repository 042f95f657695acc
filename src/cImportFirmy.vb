' Imports firms from two external databases, one per company (Spol 1 and 2), into the local
' T_Firmy table, guarded by a shared "import running" flag. StartImportFirmy checks and sets that
' flag, resolves a connection string per company, then runs ImpFirmy for company 2 and afterwards
' company 1. ImpFirmy reads every dbo.AD row, drives the progress bar handed to the constructor,
' and for each named firm asks NajdiRovnakuFirmu whether it is already linked, matches an existing
' firm, or is new. New firms go to PridajFirmu; matched ones only get their external id written by
' AktFirmu. Spol selects the KodPohodaJoch column for 1 and KodPohodaAga otherwise.
Imports DevExpress.XtraEditors

Public Class cImportFirmy
    Private _eProgress As DevExpress.XtraBars.BarEditItem
    Private _RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' Set to 1 only once this run has written the running flag, so the Finally block clears the
    ''' flag only when this call owns it; reset to 0 at the start of every call.
    ''' </summary>
    Private ZapI As Integer = 0

    ''' <summary>
    ''' Returns 1 when both companies import, 0 when the user declines to override a running import,
    ''' and -1 on any failure or missing connection string.
    ''' </summary>
    Public Function StartImportFirmy(ByVal r As Integer) As Integer
        ZapI = 0

        Try

            ' A set flag means another user or machine may be importing; the message shows who and
            ' when, and only an explicit Yes clears that flag and carries on.
            If KontrBeziImport().Rows(0)("Bezi") = True Then
                Dim A As Boolean = XtraMessageBox.Show("Už beží nejaký import. Kto začal import: " & KontrBeziImport().Rows(0)("Kto") & ", začaté: " & KontrBeziImport().Rows(0)("Kedy") & " Chcete pokračovať? Je to nebezpečné", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
                If A = True Then
                    VymazBeziImport()
                Else
                    Return 0
                End If
            End If

            ZapisBeziImport(True, F_Main.LoginUser.KodUser, datetime_server, Environment.MachineName)
            ' Set right after the flag is written, so every exit past this point, including the
            ' early Return -1 branches, clears the flag in Finally; if ZapisBeziImport itself
            ' throws, ZapI stays 0 and the flag is left as is.
            ZapI = 1
            Dim CestaKPOhodeAga As String = GetPripRetPohoda(1, r)
            Dim CestaKPOhodeJoch As String = GetPripRetPohoda(2, r)

            ' Company 2 is imported before company 1; a failure or empty connection string here
            ' returns -1 without touching company 1.
            If prazdna(CestaKPOhodeJoch) = False Then
                If ImpFirmy(CestaKPOhodeJoch, 2, r) = -1 Then
                    Return -1
                End If
            Else
                XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Beta s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If


            If prazdna(CestaKPOhodeAga) = False Then
                If ImpFirmy(CestaKPOhodeAga, 1, r) = -1 Then
                    Return -1
                End If
            Else
                XtraMessageBox.Show("Nepodarilo sa zistiť akt. prip. retazec do pohody pre Alfa s.r.o.", "Chyba", MessageBoxButtons.OK)
                Return -1
            End If


            Return 1

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        Finally
            If ZapI = 1 Then VymazBeziImport()
        End Try

    End Function
    ''' <summary>
    ''' Returns 1 after all rows are processed and -1 on any exception; the r argument is not used
    ''' inside.
    ''' </summary>
    Private Function ImpFirmy(ByVal sstring As String, ByVal Spol As Integer, ByVal r As String) As Integer

        Try

            Dim dsProg As New DataSet

            If dsProg.Tables.Contains("AD") Then dsProg.Tables("AD").Clear()

            Using oCon As New SqlClient.SqlConnection(sstring)
                oCon.Open()

                Dim sSQL As String = "select * "
                sSQL &= " from dbo.AD "

                Dim adFaktPol As New SqlClient.SqlDataAdapter(sSQL, oCon)
                adFaktPol.Fill(dsProg, "AD")

            End Using

            Dim NaPos As Integer = dsProg.Tables("AD").Rows.Count
            ' The bar runs from 0 to the row count, but EditValue is set before incrementing, so
            ' with 10 rows it shows 0 through 9.
            _RepositoryItemProgressBar1.Maximum = NaPos
            Dim AktPos As Integer = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            _eProgress.Caption = "Import firiem: " & SpolText(Spol)

            For Each r1 As DataRow In dsProg.Tables("AD").Rows
                _eProgress.EditValue = AktPos
                AktPos += 1
                ' Lets the UI repaint the progress bar during the synchronous loop.
                Application.DoEvents()

                ' Rows without a firm name are skipped entirely.
                If prazdna(r1("Firma")) = False Then

                    'Firma = 1
                    'adresa - jedna
                    'bankove spojenie
                    'kontaktna osoba

                    Dim duplik As List(Of Integer) = NajdiRovnakuFirmu(r1("Id"), Spol, r1("Ico"), r1("Firma"))

                    ' A Nothing result from a failed lookup makes duplik(0) throw, which ends the
                    ' whole import through the Catch with -1. The return values of PridajFirmu and
                    ' AktFirmu are not checked, so a failed insert or update shows its error and
                    ' the loop continues.
                    If duplik(0) = 0 Then
                        PridajFirmu(r1, Spol)
                    ElseIf duplik(0) = 1 Then
                        'odist je
                        'odist nepridajeme
                    ElseIf duplik(0) = 2 Then
                        ' Example: dbo.AD row Id 57 matching firm 12 by Ico and name gives {2,
                        ' 12}, so firm 12 gets 57 in its Spol-specific id column.
                        AktFirmu(r1("Id"), duplik(1), Spol)
                    End If

                End If


            Next

            _eProgress.EditValue = 0
            _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

            Return 1

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        End Try

    End Function
    ''' <summary>
    ''' Returns a two-item list {status, KodFirmy}: {1, code} if this external id is already stored
    ''' for this Spol, {2, code} if a firm with the same Ico and name exists, {0, 0} if new, and
    ''' Nothing on error.
    ''' </summary>
    Private Function NajdiRovnakuFirmu(ByVal KodFirmyPohoda As Integer, ByVal Spol As Integer, ByVal Ico As Object, ByVal Firma As Object) As List(Of Integer)

        Try
            Dim vysl As Object
            Dim L As New List(Of Integer)

            Using oCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                oCon.Open()

                Dim sSQL As String = ""

                ' Uses the same Spol-to-column mapping as PridajFirmu and AktFirmu, so an id
                ' written by either is found here on the next import.
                If Spol = 1 Then
                    sSQL = "select top 1 KodFirmy from T_firmy where KodPohodaJoch = @KodFirmyPohoda "
                Else
                    sSQL = "select top 1 KodFirmy from T_firmy where KodPohodaAga = @KodFirmyPohoda "
                End If


                Using sqComm As New SqlClient.SqlCommand(sSQL, oCon)
                    sqComm.CommandType = CommandType.Text
                    sqComm.Parameters.AddWithValue("@KodFirmyPohoda", KodFirmyPohoda)
                    vysl = sqComm.ExecuteScalar
                End Using

            End Using

            ' Status 1 rows are skipped by ImpFirmy, so re-running the import does not duplicate
            ' firms.
            If prazdna(vysl) = False Then
                L.Add(1) 'predtym sme zaimportovali
                L.Add(CInt(vysl)) 'dakrovy k ktoremu ma updaetnut
                Return L
            End If

            Using oCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                oCon.Open()

                Dim sSQL As String = ""

                ' Both Ico and name must match; under SQL Server's default null comparison a
                ' DBNull Ico never matches, so such a row falls through to a new insert.
                sSQL = "select top 1 KodFirmy from T_firmy where Ico = @Ico and NazovFirmy = @Firma "

                Using sqComm As New SqlClient.SqlCommand(sSQL, oCon)
                    sqComm.CommandType = CommandType.Text
                    sqComm.Parameters.AddWithValue("@Ico", Ico)
                    sqComm.Parameters.AddWithValue("@Firma", Firma)
                    vysl = sqComm.ExecuteScalar
                End Using

            End Using

            If prazdna(vysl) = False Then
                L.Add(2) 'mame rovnaku podla ICO a podla Firma - update
                L.Add(CInt(vysl)) 'dakrovy k ktoremu ma updaetnut
                Return L
            End If


            'je to pravdu nova firma
            L.Add(0)
            L.Add(0)
            Return L

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Inserts the row as a new firm stamped with the logged-in user and server time; returns 1 on
    ''' success and 0 after showing the error.
    ''' </summary>
    Private Function PridajFirmu(ByVal r As DataRow, ByVal Spol As Integer) As Integer

        Try

            Using oCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                oCon.Open()

                Dim sSQL As String = ""

                If Spol = 1 Then
                    sSQL = "insert into T_Firmy "
                    sSQL &= "( NazovFirmy,UlicaCislo,Mesto,KodStat,Psc,Ico,IcDPH,Www,KodVyt,DatVyt,KodPohodaJoch,Vznik,Vymazane)"
                    sSQL &= " values (@NazovFirmy,@UlicaCislo,@Mesto,@KodStat,@Psc,@Ico,@IcDPH,@Www,@KodVyt,@DatVyt,@KodPohodaJoch,@Vznik,@Vymazane)"
                Else
                    sSQL = "insert into T_Firmy "
                    sSQL &= "( NazovFirmy,UlicaCislo,Mesto,KodStat,Psc,Ico,IcDPH,Www,KodVyt,DatVyt,KodPohodaAga,Vznik,Vymazane)"
                    sSQL &= " values (@NazovFirmy,@UlicaCislo,@Mesto,@KodStat,@Psc,@Ico,@IcDPH,@Www,@KodVyt,@DatVyt,@KodPohodaAga,@Vznik,@Vymazane)"
                End If

                Using sqComm As New SqlClient.SqlCommand(sSQL, oCon)
                    sqComm.CommandType = CommandType.Text
                    sqComm.Parameters.AddWithValue("@NazovFirmy", r("Firma"))
                    sqComm.Parameters.AddWithValue("@UlicaCislo", r("Ulice"))
                    sqComm.Parameters.AddWithValue("@Mesto", r("Obec"))

                    If prazdna(r("RefZeme")) = False Then
                        ' The external country reference is mapped to the local KodStat via
                        ' T_Cis_Staty; CInt makes only a number reach the concatenated filter.
                        sqComm.Parameters.AddWithValue("@KodStat", hodn_z_tab_null("T_Cis_Staty", "KodStat", "KodPohoda = " & CInt(r("RefZeme"))))
                    Else
                        sqComm.Parameters.AddWithValue("@KodStat", DBNull.Value)
                    End If

                    sqComm.Parameters.AddWithValue("@Psc", r("PSC"))
                    sqComm.Parameters.AddWithValue("@Ico", r("Ico"))
                    sqComm.Parameters.AddWithValue("@IcDPH", r("IcDPH"))
                    sqComm.Parameters.AddWithValue("@Www", r("Www"))
                    sqComm.Parameters.AddWithValue("@KodVyt", F_Main.LoginUser.KodUser)
                    sqComm.Parameters.AddWithValue("@DatVyt", datetime_server)
                    ' Vznik records which company the firm was first imported from.
                    sqComm.Parameters.AddWithValue("@Vznik", Spol)
                    sqComm.Parameters.AddWithValue("@Vymazane", False)

                    If Spol = 1 Then
                        sqComm.Parameters.AddWithValue("@KodPohodaJoch", r("ID"))
                    Else
                        sqComm.Parameters.AddWithValue("@KodPohodaAga", r("ID"))
                    End If


                    sqComm.ExecuteNonQuery()
                End Using

            End Using

            Return 1

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Writes only the external id into the Spol-specific column of an existing firm; its other
    ''' fields are left unchanged. Returns 1 or 0 like PridajFirmu.
    ''' </summary>
    Private Function AktFirmu(ByVal KodPohoda As Integer, ByVal KodFirmy As Integer, ByVal Spol As Integer) As Integer

        Try

            Using oCon As New SqlClient.SqlConnection(My.Settings.ConnString)
                oCon.Open()

                Dim sSQL As String = ""

                If Spol = 1 Then
                    sSQL = "update T_Firmy set KodPohodaJoch = @KodPohoda where KodFirmy = @KodFirmy"
                Else
                    sSQL = "update T_Firmy set KodPohodaAga = @KodPohoda where KodFirmy = @KodFirmy"
                End If

                Using sqComm As New SqlClient.SqlCommand(sSQL, oCon)
                    sqComm.CommandType = CommandType.Text
                    sqComm.Parameters.AddWithValue("@KodPohoda", KodPohoda)
                    sqComm.Parameters.AddWithValue("@KodFirmy", KodFirmy)

                    sqComm.ExecuteNonQuery()
                End Using

            End Using

            Return 1

        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Both progress controls must be supplied, since ImpFirmy uses them without checking for
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal ep As DevExpress.XtraBars.BarEditItem, ByVal rp As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)
        _eProgress = ep
        _RepositoryItemProgressBar1 = rp
    End Sub
End Class
