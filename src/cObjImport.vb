' Copies order rows from a source database into T_Obj_Pohoda for one year and company, replacing
' the rows that pair held before. StartImportObj is the entry point: it checks and sets a
' running-import marker, then calls ImpObjPohoda. ImpObjPohoda opens the shared _conn and _tran,
' deletes the old rows, reads the whole source Obj table and calls PridajObjPohoda once per row.
' All deletes and inserts share that one transaction, which StartImportObj commits at the end. The
' progress items passed to the constructor are updated during the loop.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars


Public Class cObjImport


    ''' <summary>
    ''' ZapI becomes 1 only after this run has written its own running marker. Finally clears the
    ''' marker only in that case, so declining at the prompt returns with ZapI at 0 and leaves the
    ''' other run's marker in place.
    ''' </summary>
    Dim ZapI As Integer = 0
    Dim _eProgress As DevExpress.XtraBars.BarEditItem
    Dim _RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' ImpObjPohoda creates _conn and _tran. PridajObjPohoda and the commit in StartImportObj then
    ''' use them, so they are only meaningful within one StartImportObj call.
    ''' </summary>
    Dim _conn As SqlConnection
    Dim _tran As SqlTransaction

    ''' <summary>
    ''' Returns 1 after the commit, 0 when the user declines to start beside an existing import, and
    ''' -1 after showing an error. r is the year and PripRet is the source connection string.
    ''' </summary>
    Public Function StartImportObj(ByVal r As Integer, ByVal Spol As Integer, ByVal PripRet As String) As Integer
        Try
            ZapI = 0
            If KontrBeziImport().Rows(0).Item("Bezi") = True Then
                Dim v As Boolean = XtraMessageBox.Show("Už beží nejaký import. Kto začal import: " & KontrBeziImport().Rows(0).Item("Kto") & ", začaté: " & KontrBeziImport().Rows(0).Item("Kedy") & " Chcete pokračovať? Je to nebezpečné", "Upozornenie", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
                If v = True Then
                    ' Answering Yes removes the existing marker so this run can write its own.
                    VymazBeziImport()
                Else
                    Return 0
                End If
            End If
            ' ZapI is set only after this call, so a failure here does not clear a marker this run
            ' never wrote.
            ZapisBeziImport(True, F_Main.LoginUser.KodUser, datetime_server(), System.Environment.MachineName)
            ZapI = 1

            ' r is an Integer passed to a String parameter, so 2024 arrives as "2024".
            ImpObjPohoda(PripRet, Spol, r)

            ' The commit is reached only if the whole loop finishes. Any exception before it goes
            ' to Catch and then to the Finally dispose.
            _tran.Commit()
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return -1
        Finally
            ' Finally runs after both Return statements, so the running marker is also cleared
            ' on success and on error. Disposing _conn first rolls back an uncommitted run, so
            ' on error the year's rows stay as they were.
            If _conn IsNot Nothing Then _conn.Dispose()
            If ZapI = 1 Then VymazBeziImport()
        End Try
    End Function


#Region "Pohoda"


    ''' <summary>
    ''' sstring is the source connection string. r arrives as the integer year. The existing
    ''' rows for that year and company are deleted first, so the import replaces them instead of
    ''' adding duplicates. The delete and the inserts run in the transaction that StartImportObj
    ''' commits; an error is left to StartImportObj.
    ''' </summary>
    Private Sub ImpObjPohoda(ByVal sstring As String, ByVal Spol As Integer, ByVal r As String)
        ' The connection stays open after this method returns, because the commit and the Finally
        ' dispose in StartImportObj still use it.
        _conn = New SqlConnection(My.Settings.ConnString)
        _conn.Open()
        _tran = _conn.BeginTransaction()
        Dim sqlStatement As String = "delete T_Obj_Pohoda where RokPohoda=@rok and Spol = @Spol"
        Dim sqlComm As New SqlCommand(sqlStatement, _conn, _tran)
        sqlComm.Parameters.AddWithValue("@rok", r)
        sqlComm.Parameters.AddWithValue("@Spol", Spol)
        sqlComm.CommandType = CommandType.Text
        sqlComm.ExecuteNonQuery()

        Dim vdataset As New DataSet
        If vdataset.Tables.Contains("Obj") = True Then
            vdataset.Tables("Obj").Clear()
        End If

        ' The source is read into memory over its own connection, which Using closes before any
        ' insert. Only _conn stays open during the loop.
        Using strcon As New SqlConnection(sstring)
            strcon.Open()
            Dim selst As String = "select * from Obj"
            Dim Obj As New SqlDataAdapter(selst, strcon)
            Obj.Fill(vdataset, "Obj")
        End Using

        Dim pocet As Integer = vdataset.Tables("Obj").Rows.Count
        ' EditValue is set before cti is incremented, so with 3 rows the bar shows 0, 1, 2 and is
        ' reset to 0 after the loop. DoEvents lets the bar repaint between inserts.
        _RepositoryItemProgressBar1.Maximum = pocet
        Dim cti As Integer = 0
        _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        _eProgress.Caption = "Import objednávok z Pohody pre rok: " & r.ToString & ", " & SpolText(Spol)
        For Each v As DataRow In vdataset.Tables("Obj").Rows
            _eProgress.EditValue = cti
            cti += 1
            Application.DoEvents()

            ' r is the String year here and converts back to Integer for rok.
            PridajObjPohoda(v, Spol, r)


        Next
        _eProgress.EditValue = 0
        _eProgress.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
    End Sub

    ''' <summary>
    ''' Inserts one source row through the run's connection and transaction.
    ''' </summary>
    Private Function PridajObjPohoda(ByVal r As DataRow, ByVal Spol As Integer, ByVal rok As Integer) As Integer
        Try


            Dim StrSQL As String = ""
            ' Only companies other than 1 carry VPrMJ and VPrHMZ. Each placeholder in these lists
            ' needs a matching parameter added below, so the lists and the later Spol <> 1 block
            ' must change together.
            If Spol = 1 Then
                StrSQL = "insert into T_Obj_Pohoda "
                StrSQL += "( Spol ,ID, RelTPObj,CisloZak, Cislo, SText,Datum, DatOd, DatDo, DatDod,RefAD,Firma,DatStorn,Pdoklad,Pozn,Pozn2,Kc0,Kc1,KcDPH1,Kc2,KcDPH2,Kc3,KcDPH3,Vyrizeno,BDodano,DatSave,RokPohoda)"
                StrSQL += " values (" & Spol & ",@ID,@RelTPObj, @CisloZak, @Cislo, @SText,@Datum, @DatOd, @DatDo, @DatDod,@RefAD,@Firma,@DatStorn,@Pdoklad,@Pozn,@Pozn2,@Kc0,@Kc1,@KcDPH1,@Kc2,@KcDPH2,@Kc3,@KcDPH3,@Vyrizeno,@BDodano,@DatSave,@RokPohoda)"

            Else
                StrSQL = "insert into T_Obj_Pohoda "
                StrSQL += "( Spol ,ID, RelTPObj,CisloZak, Cislo, SText,Datum, DatOd, DatDo, DatDod,RefAD,Firma,DatStorn,Pdoklad,Pozn,Pozn2,Kc0,Kc1,KcDPH1,Kc2,KcDPH2,Kc3,KcDPH3,Vyrizeno,BDodano,DatSave,VPrMJ,VPrHMZ,RokPohoda)"
                StrSQL += " values (" & Spol & ",@ID,@RelTPObj, @CisloZak, @Cislo, @SText,@Datum, @DatOd, @DatDo, @DatDod,@RefAD,@Firma,@DatStorn,@Pdoklad,@Pozn,@Pozn2,@Kc0,@Kc1,@KcDPH1,@Kc2,@KcDPH2,@Kc3,@KcDPH3,@Vyrizeno,@BDodano,@DatSave,@VPrMJ,@VPrHMZ,@RokPohoda)"

            End If

            Dim sqlComm As New SqlCommand(StrSQL, _conn, _tran)
            sqlComm.CommandType = CommandType.Text

            sqlComm.Parameters.AddWithValue("@ID", r.Item("ID"))
            sqlComm.Parameters.AddWithValue("@RelTPObj", r.Item("RelTPObj"))
            sqlComm.Parameters.AddWithValue("@CisloZak", r.Item("CisloZak"))
            sqlComm.Parameters.AddWithValue("@Cislo", r.Item("Cislo"))
            sqlComm.Parameters.AddWithValue("@SText", r.Item("SText"))

            sqlComm.Parameters.AddWithValue("@Datum", r.Item("Datum"))
            sqlComm.Parameters.AddWithValue("@DatOd", r.Item("DatOd"))
            sqlComm.Parameters.AddWithValue("@DatDo", r.Item("DatDo"))
            sqlComm.Parameters.AddWithValue("@DatDod", r.Item("DatDod"))
            sqlComm.Parameters.AddWithValue("@RefAD", r.Item("RefAD"))

            sqlComm.Parameters.AddWithValue("@Firma", r.Item("Firma"))
            sqlComm.Parameters.AddWithValue("@DatStorn", r.Item("DatStorn"))
            sqlComm.Parameters.AddWithValue("@Pdoklad", r.Item("Pdoklad"))
            sqlComm.Parameters.AddWithValue("@Pozn", r.Item("Pozn"))
            sqlComm.Parameters.AddWithValue("@Pozn2", r.Item("Pozn2"))
            sqlComm.Parameters.AddWithValue("@Kc0", r.Item("Kc0"))
            sqlComm.Parameters.AddWithValue("@Kc1", r.Item("Kc1"))
            sqlComm.Parameters.AddWithValue("@KcDPH1", r.Item("KcDPH1"))
            sqlComm.Parameters.AddWithValue("@Kc2", r.Item("Kc2"))
            sqlComm.Parameters.AddWithValue("@KcDPH2", r.Item("KcDPH2"))
            sqlComm.Parameters.AddWithValue("@Kc3", r.Item("Kc3"))
            sqlComm.Parameters.AddWithValue("@KcDPH3", r.Item("KcDPH3"))
            sqlComm.Parameters.AddWithValue("@Vyrizeno", r.Item("Vyrizeno"))
            sqlComm.Parameters.AddWithValue("@BDodano", r.Item("BDodano"))
            sqlComm.Parameters.AddWithValue("@DatSave", r.Item("DatSave"))
            ' RokPohoda comes from the import year, not from the source row, so the delete in
            ' ImpObjPohoda matches these rows on the next run.
            sqlComm.Parameters.AddWithValue("@RokPohoda", rok)


            If Spol <> 1 Then
                ' Values that prazdna flags are stored as DBNull. IIf evaluates both branches, so
                ' r.Item is read even when DBNull is chosen.
                sqlComm.Parameters.AddWithValue("@VPrHMZ", IIf(prazdna(r.Item("VPrHMZ")), DBNull.Value, r.Item("VPrHMZ")))
                sqlComm.Parameters.AddWithValue("@VPrMJ", IIf(prazdna(r.Item("VPrMJ")), DBNull.Value, r.Item("VPrMJ")))

            End If

            sqlComm.ExecuteNonQuery()


            Return 1
        Catch ex As Exception
            ' A failed insert shows the error and returns 0 without rethrowing.
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name & vbCrLf & vbCrLf & ex.ToString)
            Return 0
        End Try
    End Function
#End Region
    ''' <summary>
    ''' The progress items must be supplied here, because ImpObjPohoda sets the bar's maximum,
    ''' caption and value from them.
    ''' </summary>
    Public Sub New(ByVal ep As DevExpress.XtraBars.BarEditItem, ByVal rp As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar)
        _eProgress = ep
        _RepositoryItemProgressBar1 = rp
    End Sub

End Class
