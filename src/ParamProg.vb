''' <summary>
''' Číselníky programu. DSCis holds the lookup tables that M_Roletky and mLookUpEdit bind by table
''' name. F_Main.form_Load fills it after login, LoadTypSub reloads the file types after they change.
''' </summary>
Public Class ParamProg

    Private _DSCis As New DataSet("DSCis")

    Public ReadOnly Property DSCis As DataSet
        Get
            Return _DSCis
        End Get
    End Property

    Public Sub LoadCis()
        LoadTab("T_Uzivatelia", "SELECT * FROM T_Uzivatelia")
        LoadTab("T_Cis_ZdrojeFirmy", "SELECT * FROM T_Cis_ZdrojeFirmy")
        LoadTab("T_Cis_Staty", "SELECT * FROM T_Cis_Staty")
        LoadTab("T_Cis_Tituly", "SELECT * FROM T_Cis_Tituly")
        LoadTab("T_Cis_TypyKont", "SELECT * FROM T_Cis_TypyKont")
        LoadTab("T_Cis_Spolocnosti", "SELECT * FROM T_Cis_Spolocnosti")
        LoadTab("T_Cis_Moduly", "SELECT * FROM T_Cis_Moduly")
        LoadTab("T_Cis_KategorieZariadeni", "SELECT * FROM T_Cis_KategorieZariadeni")
        LoadTab("T_Cis_StavyZariadenia", "SELECT * FROM T_Cis_StavyZariadenia")
        LoadTypSub()
    End Sub

    Public Sub LoadTypSub()
        LoadTab("T_Cis_TypSubor", "SELECT * FROM T_Cis_TypSubor")
        LoadTab("V_Moduly_TypySuborov", "SELECT * FROM V_Moduly_TypySuborov")
    End Sub

    ''' <summary>
    ''' A table already in DSCis is cleared and filled again, so pickers bound to it show the new rows.
    ''' </summary>
    Private Sub LoadTab(ByVal Tab As String, ByVal SQLstr As String)
        Using conn As New SqlClient.SqlConnection(My.Settings.ConnString)
            Dim da As New SqlClient.SqlDataAdapter(SQLstr, conn)
            If _DSCis.Tables.Contains(Tab) Then _DSCis.Tables(Tab).Clear()
            da.Fill(_DSCis, Tab)
        End Using
    End Sub

End Class
