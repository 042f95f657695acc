Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Holds one user's settings read from T_Uzivatelia; the fields are filled only by LoadUser, and
''' the properties expose them read-only.
''' </summary>
Public Class LoginUser

    Private _Meno As String
    Private _KodUser As Integer
    Private _PristVyroba As Integer
    Private _PristObj As Integer
    Private _PristTrzby As Integer
    Private _Admin As Boolean
    Private _PristUctDennik As Integer
    Private _SpustaAutoImport As Boolean

    Public ReadOnly Property Meno As String
        Get
            Return _Meno
        End Get
    End Property

    Public ReadOnly Property KodUser As Integer
        Get
            Return _KodUser
        End Get
    End Property

    Public ReadOnly Property PristVyroba As Integer
        Get
            Return _PristVyroba
        End Get
    End Property

    Public ReadOnly Property PristObj As Integer
        Get
            Return _PristObj
        End Get
    End Property


    Public ReadOnly Property PristUctDennik As Integer
        Get
            Return _PristUctDennik
        End Get
    End Property

    Public ReadOnly Property PristTrzby As Integer
        Get
            Return _PristTrzby
        End Get
    End Property

    Public ReadOnly Property Admin As Boolean
        Get
            Return _Admin
        End Get
    End Property

    Public ReadOnly Property SpustaAutoImport As Boolean
        Get
            Return _SpustaAutoImport
        End Get
    End Property


    ''' <summary>
    ''' Reads the row for the current _KodUser, so _KodUser must be set first, as the Integer
    ''' constructor does; if no row exists, an error box is shown and the fields keep their earlier
    ''' values.
    ''' </summary>
    Sub LoadUser()
        Using conn As New SqlConnection(My.Settings.ConnString)
            Dim cmd As New SqlCommand("SELECT T_Uzivatelia.* FROM  T_Uzivatelia  where KodUziv=" & _KodUser, conn)
            conn.Open()
            Dim reader = cmd.ExecuteReader
            If reader.HasRows Then
                ' Only the first returned row is read.
                reader.Read()
                ' Each column value is converted implicitly to its field's type, so a DBNull in
                ' any of these columns throws and the exception leaves LoadUser.
                _Meno = reader.Item("Meno")
                _KodUser = reader("KODUziv")
                _PristVyroba = reader.Item("PristVyroba")
                _PristTrzby = reader.Item("PristTrzby")
                _PristObj = reader("PristObj")
                _PristUctDennik = reader("PristUctDennik")
                ' The AutoImport column supplies the SpustaAutoImport flag.
                _SpustaAutoImport = reader("AutoImport")
                _Admin = reader("Admin")
            Else
                XtraMessageBox.Show("Daný užívateľ nemá definované údaje v tabuľke užívateľov.", "Chyba prihlásenia", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
            End If
            conn.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The code is stored before loading because LoadUser builds its query from _KodUser.
    ''' </summary>
    Sub New(ByVal KodUser1 As Integer)
        _KodUser = KodUser1
        LoadUser()
    End Sub

    ''' <summary>
    ''' Nothing is loaded here; every field keeps its default of Nothing, 0 or False, and a later
    ''' LoadUser call would query KodUziv=0.
    ''' </summary>
    Sub New()
    End Sub

End Class
