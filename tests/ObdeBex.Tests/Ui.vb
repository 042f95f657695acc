Imports System.Threading

''' <summary>
''' Runs the program's forms the way the program does: on one UI thread with a message loop,
''' against the SQL stand-in that .ci/test started (OBDEBEX_SERVER). A modal window the program
''' opens is answered by clicking its button, as a user would.
''' </summary>
Public Module Ui
    Private _thread As Thread
    Private _host As Control
    Private ReadOnly _ready As New ManualResetEvent(False)

    Public ReadOnly Property Server As String
        Get
            Return If(Environment.GetEnvironmentVariable("OBDEBEX_SERVER"), "127.0.0.1,1433")
        End Get
    End Property

    Public ReadOnly Property ConnString As String
        Get
            Return "Data Source=" & Server & ";Initial Catalog=ObdeBex;Persist Security Info=True;User ID=sa;Password='x';Connect Timeout=0"
        End Get
    End Property

    ''' <summary>Runs the action on the UI thread and waits for it; its exception is the test's.</summary>
    Public Sub Run(action As Action)
        If _thread Is Nothing Then Start()
        Dim err As Exception = Nothing
        _host.Invoke(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             err = ex
                         End Try
                     End Sub)
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Private Sub Start()
        _thread = New Thread(Sub()
                                 ' The program is written for a Slovak Windows (dates such as "31.12." & year).
                                 Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sk-SK")
                                 ' Invoke runs the action in the test thread's context, whose culture flows with it.
                                 Globalization.CultureInfo.DefaultThreadCurrentCulture = Thread.CurrentThread.CurrentCulture
                                 ObdeBex.My.MySettings.Default.ConnString = ConnString
                                 ObdeBex.My.MySettings.Default.server = Server
                                 ObdeBex.My.MySettings.Default.databaza = "ObdeBex"
                                 ObdeBex.My.MySettings.Default("ObdeBexConnectionStringTPV") = ConnString
                                 _host = New Control()
                                 _host.CreateControl()
                                 Dim h = _host.Handle
                                 _ready.Set()
                                 Application.Run()
                             End Sub)
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()
        _ready.WaitOne()
    End Sub

    ''' <summary>Lets the message loop run for a while (timers, painting, Shown events).</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>
    ''' Runs the action; each modal window it opens is answered with the button whose text is the next
    ''' of the answers. Returns the texts the answered windows showed.
    ''' </summary>
    Public Function Answering(action As Action, ParamArray answers As String()) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim seen As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) AndAlso pending.Count > 0 Then
                                           Dim button = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = pending.Peek())
                                           If button Is Nothing Then Continue For
                                           seen.Add(f)
                                           pending.Dequeue()
                                           shown.Add(String.Join(vbLf, AllControls(f).Select(Function(c) c.Text)))
                                           f.BeginInvoke(New Action(AddressOf button.PerformClick)) ' after this tick: a window the click opens must not stop the timer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return shown
    End Function

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The main window of a session logged in as the seeded administrator (through the program's default F_login instance, which the record forms read the user from; F_Main ends the program when it closes, so it stays open).</summary>
    Public Function Main() As ObdeBex.F_Main
        Dim m = OpenForm(Of ObdeBex.F_Main)()
        If m Is Nothing Then
            Dim login = ObdeBex.My.MyProject.Forms.F_login
            login.Show()
            login.T_server.EditValue = Server
            login.T_databaza.EditValue = "ObdeBex"
            login.T_login.EditValue = "admin"
            login.T_heslo.EditValue = "admin"
            login.B_ok.PerformClick()
            Pump()
            m = OpenForm(Of ObdeBex.F_Main)()
        End If
        Return m
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>Runs a statement on the stand-in (test data), values as parameters @p0, @p1, ...</summary>
    Public Function Sql(text As String, ParamArray values As Object()) As Object
        Using cn As New SqlClient.SqlConnection(ConnString), cmd As New SqlClient.SqlCommand(text, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module

Public Module UiRibbon
    ''' <summary>Clicks an item of F_Main's ribbon or status bar as a user would (a disabled item ignores it).</summary>
    Public Sub Click(item As DevExpress.XtraBars.BarItem)
        Dim all = Ui.AllControls(Ui.Main()).OfType(Of ToolStrip)().SelectMany(Function(s) StripItems(s.Items))
        all.First(Function(i) i.Tag Is item).PerformClick()
    End Sub

    ''' <summary>Clicks an item of a form's popup menu, which raises its ItemClick as on screen.</summary>
    Public Sub ClickMenuItem(item As DevExpress.XtraBars.BarItem)
        Assert.True(item.Enabled, item.Caption)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("OnItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {Nothing})
    End Sub

    Private Function StripItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, StripItems(Entries(DirectCast(i, ToolStripDropDownItem))), Enumerable.Empty(Of ToolStripItem)())))
    End Function

    ''' <summary>The entries of a drop-down, which a BarSubItem makes as it opens.</summary>
    Private Function Entries(item As ToolStripDropDownItem) As ToolStripItemCollection
        GetType(ToolStripDropDownItem).GetMethod("OnDropDownShow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
        Return item.DropDownItems
    End Function
End Module
