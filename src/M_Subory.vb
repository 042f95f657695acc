' Manages files attached to database records: it looks up stored paths by KodSubor, creates the
' storage directories those paths need, and copies, opens, deletes and exports the files. Adding a
' file runs in a fixed order. First PridatSuborZazn inserts the T_Subory row and returns its new
' KodSubor. Then VytvAdrPreSubor resolves and creates the directory from that row, and only then
' is the file copied in. Each step after the insert removes that row again if it fails, so no
' record is left pointing at a file that was never copied. Errors go to zobr_chybu with the method
' name and exception text, and callers get -1 or Nothing.
Imports DevExpress.XtraEditors

Module M_Subory

    ''' <summary>
    ''' Returns the SuborFull column from V_Subory as an untyped value, or Nothing when no row
    ''' matches or the query fails.
    ''' </summary>
    Public Function CestaSubor(ByVal KodSubor As Integer)
        Try
            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim cmd As New SqlClient.SqlCommand("select SuborFull from V_Subory  where KodSubor=@KodSubor", conn)
                cmd.Parameters.AddWithValue("@KodSubor", KodSubor)
                Dim dr = cmd.ExecuteReader
                If dr.HasRows Then
                    dr.Read()
                    Return dr("SuborFull")
                Else
                    Return Nothing
                End If
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        Finally
            ' ClearAllPools runs after every lookup, whether it succeeded or not, so each call
            ' starts from an empty connection pool.
            System.Data.SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function

    ''' <summary>
    ''' Asks the database function dbo.CestaSubor for level 2 of the path, which is the file's own
    ''' directory. The T_Subory row must already exist, or the result is Nothing.
    ''' </summary>
    Public Function ZistiAdresar(ByVal KodSubor As Integer)
        Try
            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                Dim cmd As New SqlClient.SqlCommand("select dbo.CestaSubor(dbo.T_Subory.KodSubor, 2) as FullAdresar from T_Subory  where KodSubor=@KodSubor", conn)
                cmd.Parameters.AddWithValue("@KodSubor", KodSubor)
                Dim dr = cmd.ExecuteReader
                If dr.HasRows Then
                    dr.Read()
                    Return dr("FullAdresar")
                Else
                    Return Nothing
                End If
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        Finally
            System.Data.SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 when the file's directory exists or was just created, and 0 when the root
    ''' directory is missing or no row matches (Return Nothing in an Integer function yields 0). It
    ''' returns -1 on an exception.
    ''' </summary>
    Public Function VytvorAdresar(ByVal KodSubor As Integer) As Integer
        Try
            Dim FullAdresar, RokAdresar, ModulAdresar, RootAdresar
            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                conn.Open()
                ' Levels 2 to 5 of dbo.CestaSubor are read in one query: the full directory, then
                ' the year, module and root directories.
                Dim cmd As New SqlClient.SqlCommand("select dbo.CestaSubor(dbo.T_Subory.KodSubor, 2) as FullAdresar, dbo.CestaSubor(dbo.T_Subory.KodSubor, 3) as RokAdresar, " & _
                                                                   "dbo.CestaSubor(dbo.T_Subory.KodSubor, 4) as ModulAdresar, dbo.CestaSubor(dbo.T_Subory.KodSubor, 5) as RootAdresar " & _
                                                               "from T_Subory  where KodSubor=@KodSubor", conn)
                cmd.Parameters.AddWithValue("@KodSubor", KodSubor)
                Dim dr = cmd.ExecuteReader
                If dr.HasRows Then
                    dr.Read()
                    RootAdresar = dr("RootAdresar")
                    ModulAdresar = dr("ModulAdresar")
                    RokAdresar = dr("RokAdresar")
                    FullAdresar = dr("FullAdresar")
                Else
                    Return Nothing
                End If
                conn.Close()
            End Using
            ' The root directory is never created here; if it is absent, nothing is created
            ' beneath it.
            If Not IO.Directory.Exists(RootAdresar) Then
                Return 0
            End If
            ' CreateDirectory also creates any missing intermediate levels, so the year and module
            ' directories appear together with the full one.
            If Not IO.Directory.Exists(FullAdresar) Then IO.Directory.CreateDirectory(FullAdresar)
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        Finally
            System.Data.SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Function

    ''' <summary>
    ''' Process.Start with a document path opens the file in the application associated with it.
    ''' </summary>
    Public Function OpenSubor(ByVal KodSubor) As Integer
        Try
            Dim Subor As String = CestaSubor(KodSubor)
            If Not prazdna(Subor) AndAlso IO.File.Exists(Subor) Then
                Process.Start(Subor)
                Return 1
            Else
                XtraMessageBox.Show("Súbor neexistuje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return 0
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' With Otazka False, the file is deleted without asking; PridajSub relies on this. Only the
    ''' file on disk is removed, and the database row is not touched here. Returns 0 if the user
    ''' declines or no path is found.
    ''' </summary>
    Public Function ZmazatSubor(ByVal KodSubor As Integer, ByVal Otazka As Boolean) As Integer
        Try
            If Otazka AndAlso XtraMessageBox.Show("Zmazať súbor? Zmazanie je nevratné.", "Upozornenie.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Return 0
            Dim Subor As String = CestaSubor(KodSubor)
            If prazdna(Subor) Then Return 0
            ' File.Delete does not throw for a missing file, so a path that no longer exists still
            ' returns 1.
            IO.File.Delete(Subor)
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when the user cancels the file dialog, 1 after a successful copy, and -1 on any
    ''' failure after the pick.
    ''' </summary>
    Public Function PridatKomplSubor(ByVal KodModul As Integer, ByVal KodVyt As Integer, ByVal KodEnt As Integer, Optional ByVal KodTypSubor As Object = Nothing) As Integer
        Try
            Dim SuborCesta = VyberSubor()
            If prazdna(SuborCesta) Then Return 0
            Dim NazovSuboru As String = IO.Path.GetFileName(SuborCesta)
            Dim KodSbor As Integer = PridatSuborZazn(KodModul, KodVyt, KodEnt, NazovSuboru, KodTypSubor)
            If KodSbor = -1 Then
                Return -1
            End If
            ' The directory can only be resolved after the insert, because ZistiAdresar derives it
            ' from the new T_Subory row.
            Dim AdresarDst = VytvAdrPreSubor(KodSbor)
            If prazdna(AdresarDst) Then
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Return -1
            End If
            ' The directory string is joined directly to the file name, so it must end with a path
            ' separator. A name already present in that directory is refused rather than
            ' overwritten.
            If SuborExist(AdresarDst & NazovSuboru) Then
                XtraMessageBox.Show("Súbor: " + SuborCesta + " už existuje.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Return -1
            End If
            ' The inner handler deletes the new row and then rethrows, so the outer handler still
            ' reports the copy failure and returns -1.
            Try
                My.Computer.FileSystem.CopyFile(SuborCesta, AdresarDst & NazovSuboru)
            Catch
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Throw
            End Try
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Same sequence as PridatKomplSubor, but the source path comes from a drag-and-drop caller
    ''' instead of a file dialog; an empty path returns 0.
    ''' </summary>
    Public Function PridatKomplSuborDragDrop(ByVal KodModul As Integer, ByVal KodVyt As Integer, ByVal KodEnt As Integer, ByVal Subor As String, Optional ByVal KodTypSubor As Object = Nothing) As Integer
        Try
            If prazdna(Subor) Then Return 0
            Dim NazovSuboru As String = IO.Path.GetFileName(Subor)
            Dim KodSbor As Integer = PridatSuborZazn(KodModul, KodVyt, KodEnt, NazovSuboru, KodTypSubor)
            If KodSbor = -1 Then
                Return -1
            End If
            Dim AdresarDst = VytvAdrPreSubor(KodSbor)
            If prazdna(AdresarDst) Then
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Return -1
            End If
            If SuborExist(AdresarDst & NazovSuboru) Then
                XtraMessageBox.Show("Súbor: " + Subor + " už existuje.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Return -1
            End If
            Try
                My.Computer.FileSystem.CopyFile(Subor, AdresarDst & NazovSuboru)
            Catch
                DeleteZazn("T_Subory", "KodSubor=" & KodSbor, False)
                Throw
            End Try
            Return 1
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Copies the stored file into a folder the user picks, keeping its file name.
    ''' </summary>
    Public Sub UlozAko(ByVal Kodsubor)
        Try
            If Not prazdna(Kodsubor) Then
                Dim Subor As String = CestaSubor(Kodsubor)
                If Not SuborExist(Subor) Then
                    XtraMessageBox.Show("Súbor neexistuje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                Dim browser = New FolderBrowserDialog()
                browser.RootFolder = Environment.SpecialFolder.Desktop
                browser.Description = "Vyberte adresár."
                If browser.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim AdresarCielovy As String = browser.SelectedPath
                    Dim SuborCielovy As String = AdresarCielovy & "\" & IO.Path.GetFileName(Subor)
                    ' CopyFile without the overwrite flag throws if the target already exists; the
                    ' outer handler reports it and nothing is overwritten.
                    My.Computer.FileSystem.CopyFile(Subor, SuborCielovy)
                End If
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the stored file on the clipboard as a one-item FileDrop list, so pasting it in a file
    ''' manager copies the file itself rather than its path text.
    ''' </summary>
    Public Sub UlozDoClipBoardu(ByVal Kodsubor)
        Try
            If Not prazdna(Kodsubor) Then
                Dim Subor As String = CestaSubor(Kodsubor)
                If Not SuborExist(Subor) Then
                    XtraMessageBox.Show("Súbor neexistuje.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                Dim data(0) As String
                data(0) = Subor
                Dim dataObject As DataObject = New DataObject(Windows.Forms.DataFormats.FileDrop, data)
                ' Passing True keeps the data on the clipboard after the application exits.
                Clipboard.SetDataObject(dataObject, True)
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Calls the NewSuborZazn stored procedure and returns the new KodSubor from its output
    ''' parameter, or -1 on failure. Callers compare against -1 to decide whether a row exists that
    ''' needs cleanup.
    ''' </summary>
    Public Function PridatSuborZazn(ByVal KodModul As Integer, ByVal KodVyt As Integer, ByVal KodEnt As Integer, ByVal NazovSuboru As String, ByVal KodTypSubor As Object) As Integer
        Try
            Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
                Dim cmd As New SqlClient.SqlCommand("NewSuborZazn", conn)
                conn.Open()
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@KodModul", KodModul)
                cmd.Parameters.AddWithValue("@KodVyt", KodVyt)
                cmd.Parameters.AddWithValue("@KodEnt", KodEnt)
                cmd.Parameters.AddWithValue("@NazovSuboru", NazovSuboru)
                ' An empty KodTypSubor is sent as DBNull, so the optional type is stored as NULL
                ' rather than as a blank value.
                cmd.Parameters.AddWithValue("@KodTypSubor", IIf(prazdna(KodTypSubor), DBNull.Value, KodTypSubor))
                cmd.Parameters.Add("@KodSubor", SqlDbType.Int)
                cmd.Parameters("@KodSubor").Direction = ParameterDirection.Output
                cmd.ExecuteNonQuery()
                Return cmd.Parameters("@KodSubor").Value
            End Using
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns the chosen full path, or Nothing if the dialog is cancelled. RestoreDirectory puts
    ''' the process's current directory back after the dialog closes.
    ''' </summary>
    Private Function VyberSubor()
        Try
            Dim browser = New OpenFileDialog
            browser.Title = "Vyberte súbor."
            browser.RestoreDirectory = True
            If browser.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Subor As String = browser.FileName
                Return Subor
            Else
                Return Nothing
            End If
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the directory for KodSubor, creating it first through VytvorAdresar if needed. The
    ''' result code of VytvorAdresar is not used; instead, the directory's existence is checked
    ''' again on disk. Returns Nothing and shows a message when the path cannot be determined or
    ''' created.
    ''' </summary>
    Public Function VytvAdrPreSubor(ByVal KodSubor)
        Try
            Dim AdresarDst = ZistiAdresar(KodSubor)
            If prazdna(AdresarDst) Then
                XtraMessageBox.Show("Adresár pre uloženie súboru nie  je možné určiť.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
            If Not IO.Directory.Exists(AdresarDst) Then VytvorAdresar(KodSubor)
            If prazdna(AdresarDst) OrElse Not IO.Directory.Exists(AdresarDst) Then
                XtraMessageBox.Show("Adresár pre uloženie súboru nie je možné vytvoriť.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
            Return AdresarDst
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaces the file of an existing record. It copies the newly picked file into the record's
    ''' directory, then deletes the file at the path currently stored for that record. The row's
    ''' file name is not updated here; the new name is only returned.
    ''' </summary>
    Public Function PridajSub(ByVal KodSubor As Integer)
        Try
            Dim SuborCesta = VyberSubor()
            If prazdna(SuborCesta) Then Return Nothing
            Dim NazovSuboru As String = IO.Path.GetFileName(SuborCesta)
            Dim AdresarDst = VytvAdrPreSubor(KodSubor)
            If prazdna(AdresarDst) Then Return Nothing
            ' This check also guarantees that the new name differs from the stored file's name,
            ' since that file sits in the same directory; otherwise the delete below would remove
            ' the file just copied.
            If SuborExist(AdresarDst & NazovSuboru) Then
                XtraMessageBox.Show("Súbor: " + SuborCesta + " už existuje.", "Chyba.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
            My.Computer.FileSystem.CopyFile(SuborCesta, AdresarDst & NazovSuboru)
            ' The 0 converts to False, so the old file is deleted without a prompt.
            ZmazatSubor(KodSubor, 0)
            Return NazovSuboru
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' File.Exists returns False for empty or malformed paths instead of throwing, so a Nothing
    ''' from CestaSubor is handled here as a missing file. Return Nothing in a Boolean function also
    ''' yields False.
    ''' </summary>
    Public Function SuborExist(ByVal Subor As String) As Boolean
        Try
            If IO.File.Exists(Subor) Then Return True
            Return False
        Catch ex As Exception
            zobr_chybu(System.Reflection.MethodBase.GetCurrentMethod.Name + vbCrLf + vbCrLf + ex.ToString)
            Return Nothing
        End Try
    End Function

End Module
