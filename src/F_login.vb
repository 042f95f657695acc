Imports DevExpress.XtraEditors

''' <summary>
''' Login form that checks the entered credentials against the T_Uzivatelia table. On success it
''' exposes the user's login, code, name, server and database through read-only properties and opens
''' F_Main.
''' </summary>
Public Class F_login
    Private user_login As String
    Private user_kod As Integer
    Private server As String
    Private databaza As String
    Private user_meno As String
    ''' <summary>
    ''' Prihlas builds this string on each attempt and copies it to My.Settings.ConnString only
    ''' after a successful login.
    ''' </summary>
    Private _ConnString As String
    Public ReadOnly Property P_user_login() As String
        Get
            Return user_login
        End Get
    End Property
    ''' <summary>
    ''' Returns the integer user_kod converted to text, so it reads "0" until a login succeeds.
    ''' </summary>
    Public ReadOnly Property P_user_kod() As String
        Get
            Return user_kod
        End Get
    End Property
    Public ReadOnly Property P_user_meno() As String
        Get
            Return user_meno
        End Get
    End Property
    Public ReadOnly Property P_server() As String
        Get
            Return server
        End Get
    End Property
    Public ReadOnly Property P_databaza() As String
        Get
            Return databaza
        End Get
    End Property
    Private Sub B_zrus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_zrus.Click
        Me.Close()
    End Sub
    Private Sub B_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_ok.Click
        Prihlas()
    End Sub

    ''' <summary>
    ''' The OK button and Enter in the login or password box both call this. It rejects empty input
    ''' first, then runs a parameterised query that accepts the login only when a row matches the
    ''' login, the password and both flag columns.
    ''' </summary>
    Private Sub Prihlas()
        Try
            If M_Rozne.prazdna(T_login.EditValue) Or M_Rozne.prazdna(T_heslo.EditValue) Then
                M_Rozne.zobr_chybu("Login alebo heslo nie je zadané.")
                Exit Sub
            End If

            If M_Rozne.prazdna(T_server.EditValue) Or M_Rozne.prazdna(T_databaza.EditValue) Then
                M_Rozne.zobr_chybu("Server alebo databáza nie je zadaná.")
                Exit Sub
            End If
            ' These fields are set before the query runs, so server, databaza and user_login keep
            ' the typed values even when the login fails.
            server = T_server.EditValue
            databaza = T_databaza.EditValue
            user_login = T_login.EditValue
            ' The connection always authenticates as the fixed sa account. The typed login and
            ' password are checked only by the query below, not by SQL Server.
            _ConnString = "Data Source=" & server & ";Initial Catalog=" & databaza & ";Persist Security Info=True;User ID=sa;Password='<password>'"
            Using cn As New SqlClient.SqlConnection(_ConnString)
                Dim ExecSQL As New SqlClient.SqlCommand("SELECT T_Uzivatelia.* FROM  T_Uzivatelia  where login=@login and aktiv = 'True' and PristProgram = 'true' and Heslo = @heslo", cn)
                ExecSQL.Parameters.AddWithValue("@login", user_login)
                ExecSQL.Parameters.AddWithValue("@heslo", CStr(T_heslo.EditValue))
                cn.Open()

                Dim Dr As SqlClient.SqlDataReader = ExecSQL.ExecuteReader
                ' Only the first matching row is read. If several rows share the login and
                ' password, Meno and KODUziv come from whichever row the server returns first.
                If Dr.HasRows Then
                    Dr.Read()
                    user_meno = Dr("Meno").ToString
                    user_kod = Dr("KODUziv")
                    ' This method does not call My.Settings.Save, unlike B_uloz_Click.
                    My.Settings.LoginName = T_login.EditValue
                    My.Settings.ConnString = _ConnString
                    ' The form is hidden rather than closed, so it stays alive while F_Main runs,
                    ' and F_Main receives the KODUziv value from the current row.
                    Me.Hide()
                    Dim f As New F_Main(Dr("KODUziv"))
                    f.Show()
                Else
                    XtraMessageBox.Show("Neúspešné prihlásenie, zlé meno alebo heslo alebo užívateľ nemá prístup do programu.", "Chyba prihlásenia", MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error)
                End If
                cn.Close()
            End Using
        Catch ex As Exception

            ' A SQL authentication failure is recognised only by this message text and shown with
            ' the full exception. Other errors go to zobr_chybu prefixed with the method name.
            If ex.ToString.Contains("Login failed for user") Then
                XtraMessageBox.Show("Neúspešné prihlásenie, zlé meno alebo heslo." & vbNewLine & ex.ToString, "Chyba prihlásenia", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
            Else
                M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
            End If
        Finally
            ' This runs after every attempt, successful or not, and discards all pooled
            ' connections.
            SqlClient.SqlConnection.ClearAllPools()
        End Try
    End Sub

    Private Sub f_Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The skin, server, database and last login name are restored from settings, then
            ' focus moves to the password box, the only field left empty.
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = My.Settings.user_tema.ToString()
            T_server.EditValue = My.Settings.server
            T_databaza.EditValue = My.Settings.databaza
            T_login.EditValue = My.Settings.LoginName
            T_heslo.Select()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub stlac_klav(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles T_heslo.KeyDown, T_login.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Prihlas()
        End Select
    End Sub

    ''' <summary>
    ''' Only the server and database are stored here, and they are written to disk. The login name
    ''' is stored only by a successful Prihlas.
    ''' </summary>
    Private Sub B_uloz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_uloz.Click
        Try
            databaza = T_databaza.EditValue
            server = T_server.EditValue
            My.Settings.databaza = databaza
            My.Settings.server = server
            My.Settings.Save()
        Catch ex As Exception
            M_Rozne.zobr_chybu(System.Reflection.MethodInfo.GetCurrentMethod.Name & vbNewLine & vbNewLine & ex.ToString)
        End Try

    End Sub

    Public Sub New()
        InitializeComponent()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        ' The theme from user_tema is applied here, and the Load handler sets the same skin again
        ' through SkinName.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(My.Settings.user_tema.ToString())
        DevExpress.UserSkins.BonusSkins.Register()
    End Sub

    Private Sub O_logo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles O_logo.DoubleClick
        ' ModifierKeys must equal Control exactly, so Ctrl+Shift does nothing. The fields are
        ' filled and OK is focused, but no login is attempted.
        If ModifierKeys = Keys.Control Then
            T_login.EditValue = "sa"
            T_heslo.EditValue = "<password>"
            B_ok.Select()
        End If
    End Sub
End Class
