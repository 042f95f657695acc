''' <summary>
''' Runs this assembly's tests in its own process, whose product name is ObdeBex as the program's is
''' (F_Main.OtvorForm finds the forms it opens by Application.ProductName), and prints
''' "N passed, N failed, N skipped". `-class Name` runs one class. A test that runs longer than
''' three minutes (a window nobody answers) ends the run as failed.
''' </summary>
Module TestMain
    Private ReadOnly Limit As TimeSpan = TimeSpan.FromMinutes(3)

    Function Main(args As String()) As Integer
        Dim typeName As String = Nothing
        For i = 0 To args.Length - 2
            If args(i) = "-class" Then typeName = args(i + 1)
        Next
        Dim passed = 0, failed = 0, skipped = 0
        Dim current = "", started = DateTime.Now
        Dim done As New Threading.ManualResetEvent(False)
        Dim runner = AssemblyRunner.WithoutAppDomain(Reflection.Assembly.GetExecutingAssembly().Location)
        runner.OnTestStarting = Sub(info)
                                    current = info.TestDisplayName
                                    started = DateTime.Now
                                End Sub
        runner.OnTestPassed = Sub(info)
                                  passed += 1
                                  Console.WriteLine("    [PASS] " & info.TestDisplayName & " (" & info.ExecutionTime.ToString("0.0") & " s)")
                              End Sub
        runner.OnTestFailed = Sub(info)
                                  failed += 1
                                  Console.WriteLine("    [FAIL] " & info.TestDisplayName & vbLf & info.ExceptionMessage & vbLf & info.ExceptionStackTrace)
                              End Sub
        runner.OnTestSkipped = Sub(info)
                                   skipped += 1
                                   Console.WriteLine("    [SKIP] " & info.TestDisplayName & ": " & info.SkipReason)
                               End Sub
        runner.OnErrorMessage = Sub(info)
                                    failed += 1
                                    Console.WriteLine("    [ERROR] " & info.ExceptionMessage & vbLf & info.ExceptionStackTrace)
                                End Sub
        runner.OnExecutionComplete = Sub(info) done.Set()
        runner.Start(typeName:=typeName, parallel:=False)
        Do Until done.WaitOne(1000)
            If current <> "" AndAlso DateTime.Now - started > Limit Then
                Console.WriteLine("    [FAIL] " & current & vbLf & "still running after " & Limit.TotalMinutes & " minutes")
                failed += 1
                Exit Do
            End If
        Loop
        Console.WriteLine(passed & " passed, " & failed & " failed, " & skipped & " skipped")
        Console.Out.Flush()
        ' Leave at once: the forms the tests opened are not taken down one by one.
        Environment.Exit(If(failed > 0 OrElse passed = 0, 1, 0))
        Return 0
    End Function
End Module
