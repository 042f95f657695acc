''' <summary>
''' Runs the program's forms the way the program does: on one UI thread with a message loop,
''' against the SQL stand-in that .ci/test started (OBDEBEX_SERVER). A modal window the program
''' opens is answered by clicking its button, as a user would.
''' </summary>
Public Module Ui
    Private _thread As Threading.Thread
    Private _host As Control
    Private ReadOnly _ready As New Threading.ManualResetEvent(False)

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
        _thread = New Threading.Thread(Sub()
                                 ' The program is written for a Slovak Windows (numbers such as "35,00 %").
                                 Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sk-SK")
                                 ' Invoke runs the action in the test thread's context, whose culture flows with it.
                                 Globalization.CultureInfo.DefaultThreadCurrentCulture = Threading.Thread.CurrentThread.CurrentCulture
                                 ObdeBex.My.MySettings.Default.ConnString = ConnString
                                 ObdeBex.My.MySettings.Default.server = Server
                                 ObdeBex.My.MySettings.Default.databaza = "ObdeBex"
                                 _host = New Control()
                                 _host.CreateControl()
                                 Dim h = _host.Handle
                                 _ready.Set()
                                 Application.Run()
                             End Sub)
        _thread.SetApartmentState(Threading.ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()
        _ready.WaitOne()
    End Sub

    ''' <summary>Lets the message loop run for a while (timers, painting, Shown events).</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>
    ''' Runs the action and answers each modal window it opens, in turn, with the next answer: a text
    ''' clicks the button of that text (a file dialog gets it as the file name and is confirmed), an
    ''' Action(Of Form) (see InDialog) works the window as a user would. An error window (F_InfoOkno),
    ''' a window no answer is left for, a button not found within 5 s, or an answer not asked for fails
    ''' the test. Of nested calls only the innermost answers, and only windows opened after it began.
    ''' Returns the texts of the windows answered with a text.
    ''' </summary>
    Public Function Answering(action As Action, ParamArray answers As Object()) As List(Of String)
        Return Answering(action, answers, Nothing, False)
    End Function

    ''' <summary>As Answering; errors: error windows are closed and their texts land here instead of failing the test; ifAsked: answers nobody asked for are let be.</summary>
    Public Function Answering(action As Action, answers As Object(), Optional errors As List(Of String) = Nothing, Optional ifAsked As Boolean = False) As List(Of String)
        _depth += 1
        Dim mine = _depth
        Dim shown As New List(Of String), faults As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim first As New Dictionary(Of Form, DateTime)
        Dim failure As Exception = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 30}
        AddHandler timer.Tick,
            Sub()
                If mine <> _depth Then Return
                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not x.IsDisposed AndAlso Not seen.Contains(x)).ToList()
                    ' a window manager activates a window a moment after it shows, and Mono's Close passes over a window while another modal one is active
                    Dim active = Form.ActiveForm
                    If active IsNot Nothing AndAlso active IsNot f AndAlso active.Modal Then
                        If Not first.ContainsKey(f) Then first(f) = DateTime.Now
                        If DateTime.Now - first(f) < TimeSpan.FromSeconds(5) Then Continue For
                    End If
                    Dim buttons = AllControls(f).OfType(Of Button)().ToList()
                    Dim info = TryCast(f, ObdeBex.F_InfoOkno)
                    If failure IsNot Nothing Then
                        ' after a failed step every window is let go, so the test ends with its failure
                        seen.Add(f)
                        Dim leave = buttons.FirstOrDefault(Function(b) b.Text = "Yes" OrElse b.Text = "OK")
                        If leave IsNot Nothing Then f.BeginInvoke(New Action(AddressOf leave.PerformClick)) Else f.Close()
                    ElseIf info IsNot Nothing OrElse pending.Count = 0 Then
                        seen.Add(f)
                        If info Is Nothing Then
                            faults.Add("Not expected: " & WindowText(f))
                        ElseIf errors IsNot Nothing Then
                            errors.Add(info.InfoText)
                        Else
                            faults.Add(info.InfoText)
                        End If
                        f.Close()
                    ElseIf TypeOf pending.Peek() Is Action(Of Form) Then
                        seen.Add(f)
                        Dim work = CType(pending.Dequeue(), Action(Of Form))
                        Dim target = f
                        f.BeginInvoke(Sub()
                                          Try
                                              work(target)
                                          Catch ex As Exception
                                              failure = ex
                                              If Not target.IsDisposed Then target.Close()
                                          End Try
                                      End Sub)
                    Else
                        Dim answer = CStr(pending.Peek())
                        Dim button = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
                        Dim fileName As ComboBox = Nothing
                        If button Is Nothing Then
                            fileName = AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            If fileName IsNot Nothing Then button = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
                        End If
                        If button Is Nothing Then
                            If Not first.ContainsKey(f) Then first(f) = DateTime.Now
                            If DateTime.Now - first(f) < TimeSpan.FromSeconds(5) Then Continue For
                            seen.Add(f)
                            faults.Add("No button " & answer & " in: " & WindowText(f))
                            f.Close()
                            Continue For
                        End If
                        seen.Add(f)
                        pending.Dequeue()
                        shown.Add(WindowText(f))
                        If fileName IsNot Nothing Then fileName.Text = answer
                        ' clicked after this tick: a window the click opens gets ticks of its own
                        f.BeginInvoke(New Action(AddressOf button.PerformClick))
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Pump(50)
        Finally
            timer.Dispose()
            _depth -= 1
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(faults.Count = 0, String.Join(vbLf, faults))
        Assert.True(ifAsked OrElse pending.Count = 0, "Not asked: " & String.Join(", ", pending))
        Return shown
    End Function

    ''' <summary>The nesting of Answering: the innermost one answers.</summary>
    Private _depth As Integer

    ''' <summary>An answer for Answering: the window, a T, is handed to work, which ends by clicking its button.</summary>
    Public Function InDialog(Of T As Form)(work As Action(Of T)) As Action(Of Form)
        Return Sub(f) work(CType(f, T))
    End Function

    ''' <summary>The window's title and texts (a message box under Mono draws its text itself rather than in a label).</summary>
    Private Function WindowText(f As Form) As String
        Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return String.Join(vbLf, {f.Text, message?.GetValue(f)}.Concat(AllControls(f).Select(Function(c) c.Text)))
    End Function

    ''' <summary>Opens a screen through its ribbon item as F_Main does (an MDI child; an earlier copy is closed first) and returns it.</summary>
    Public Function OpenScreen(Of T As Form)(item As Func(Of ObdeBex.F_Main, DevExpress.XtraBars.BarItem)) As T
        Dim m = Main()
        For Each old In Application.OpenForms.OfType(Of T)().ToList()
            old.Close()
        Next
        Answering(Sub() UiRibbon.Click(item(m)))
        Dim f = OpenForm(Of T)()
        Assert.NotNull(f)
        Assert.Same(m, f.MdiParent)
        Return f
    End Function

    ''' <summary>Marks a test's rows (the prefix and 8 random characters), so tests that share the database see only their own.</summary>
    Public Function Mark(Optional prefix As String = "") As String
        Return If(prefix = "", "", prefix & " ") & Guid.NewGuid().ToString("N").Substring(0, 8)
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
    ''' <summary>Clicks an item of a main window's ribbon or status bar as a user would (a disabled item ignores it).</summary>
    Public Sub Click(item As DevExpress.XtraBars.BarItem)
        Dim all = Application.OpenForms.OfType(Of ObdeBex.F_Main)().SelectMany(Function(m) Ui.AllControls(m)).OfType(Of ToolStrip)().SelectMany(Function(s) StripItems(s.Items))
        all.First(Function(i) i.Tag Is item).PerformClick()
    End Sub

    ''' <summary>Clicks an item of a form's popup menu, which raises its ItemClick as on screen.</summary>
    Public Sub ClickMenuItem(item As DevExpress.XtraBars.BarItem)
        Assert.True(item.Enabled, item.Caption)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("OnItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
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

''' <summary>
''' A user's clicks and keys, sent through the X server (XTEST), so that the message loop that runs takes
''' them as it takes a user's, Mono's handling of drop-downs and pickers included. Steps runs the work
''' from that loop a moment apart, as input sent from inside a handler arrives only when it returns.
''' </summary>
Public Module UiInput
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XFlush Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Declare Function XStringToKeysym Lib "libX11.so.6" (name As String) As IntPtr
    Private Declare Function XKeysymToKeycode Lib "libX11.so.6" (display As IntPtr, keysym As IntPtr) As Byte
    Private Declare Function XTestFakeMotionEvent Lib "libXtst.so.6" (display As IntPtr, screen As Integer, x As Integer, y As Integer, delay As IntPtr) As Integer
    Private Declare Function XTestFakeButtonEvent Lib "libXtst.so.6" (display As IntPtr, button As Integer, press As Integer, delay As IntPtr) As Integer
    Private Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (display As IntPtr, keycode As Integer, press As Integer, delay As IntPtr) As Integer
    Private ReadOnly _display As IntPtr = XOpenDisplay(IntPtr.Zero)

    ''' <summary>Clicks the control at the point of it (its middle when none is given) with the mouse button (3 the right one), holding the key named as X names it ("Control_L") when one is, let go 100 ms later as a user's hand is.</summary>
    Public Sub Click(c As Control, Optional at As Drawing.Point? = Nothing, Optional holding As String = Nothing, Optional button As Integer = 1)
        Dim key = If(holding Is Nothing, 0, XKeysymToKeycode(_display, XStringToKeysym(holding)))
        Hover(c, If(at, New Drawing.Point(c.Width \ 2, c.Height \ 2)))
        If key <> 0 Then XTestFakeKeyEvent(_display, key, 1, IntPtr.Zero)
        XTestFakeButtonEvent(_display, button, 1, IntPtr.Zero)
        XTestFakeButtonEvent(_display, button, 0, IntPtr.Zero)
        If key <> 0 Then XTestFakeKeyEvent(_display, key, 0, New IntPtr(100))
        XFlush(_display)
    End Sub

    ''' <summary>Moves the mouse over the control to the point of it.</summary>
    Public Sub Hover(c As Control, at As Drawing.Point)
        Dim p = c.PointToScreen(at)
        XTestFakeMotionEvent(_display, -1, p.X, p.Y, IntPtr.Zero)
        XFlush(_display)
    End Sub

    ''' <summary>Clicks the drop-down button of a grid lookup editor.</summary>
    Public Sub OpenDropDown(edit As DevExpress.XtraEditors.GridLookUpEdit)
        Click(Ui.AllControls(edit).OfType(Of Button)().Single())
    End Sub

    ''' <summary>Presses and lets go of keys, named as X names them ("Return", "Down", "7").</summary>
    Public Sub Press(ParamArray names As String())
        For Each name In names
            Dim code = XKeysymToKeycode(_display, XStringToKeysym(name))
            XTestFakeKeyEvent(_display, code, 1, IntPtr.Zero)
            XTestFakeKeyEvent(_display, code, 0, IntPtr.Zero)
        Next
        XFlush(_display)
    End Sub

    ''' <summary>
    ''' Runs the steps on the window from the message loop, 300 ms apart, and returns at once, with what is set
    ''' when they are done; they end when the window is gone, and a step that fails lands in the loop.
    ''' </summary>
    Public Function Steps(window As Form, ParamArray work As Action()) As Threading.ManualResetEvent
        Dim pending As New Queue(Of Action)(work)
        Dim done As New Threading.ManualResetEvent(False)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   If window.Visible AndAlso pending.Count > 0 Then pending.Dequeue()()
                                   If pending.Count > 0 AndAlso window.Visible Then Return
                                   timer.Dispose()
                                   done.Set()
                               End Sub
        timer.Start()
        Return done
    End Function
End Module
