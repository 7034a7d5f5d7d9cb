''' <summary>
''' The child process for the jobs that end the program with End, which stops the whole process. It
''' runs the program's own start and answers its boxes; at each box it prints the score, the thirty
''' answers and the status box, and "shown" once the drill is up.
''' </summary>
Friend Module Child

    <STAThread()>
    Sub Main(ByVal args() As String)
        Dim scene = args(0)
        Dim boxes As New Boxes(If(scene = "no", DialogResult.No, DialogResult.Yes), If(scene = "stop", DialogResult.Yes, DialogResult.OK))
        AddHandler boxes.Up, Sub(n) Console.WriteLine("box {0}: {1}", n, State(Boxes.Drill()))
        Dim act As New Timer With {.Interval = 50}
        Dim form As MadMinute = Nothing
        AddHandler act.Tick,
            Sub()
                form = Boxes.Drill()
                If form Is Nothing OrElse Not form.Visible Then Return
                act.Stop()
                Console.WriteLine("shown")
                If scene <> "stop" Then Fill(form)
                Select Case scene
                    Case "done" : form.cmdDone.PerformClick()
                    Case "menu-done" : form.mnuDone.PerformClick()
                    Case "tick" : form.Timer1.Interval = 100
                    Case "stop" : form.cmdStop.PerformClick()
                End Select
            End Sub
        act.Start()
        GetType(MadMinute).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Console.WriteLine("returned, form disposed: {0}", form.IsDisposed)
    End Sub

    ''' <summary>
    ''' Known numbers on the labels; problems 1 to 25 answered right, 26 to 28 answered with only
    ''' spaces, a number above 255 and a word, 29 and 30 left blank, and problem 30 has a 0 on top.
    ''' So 25 are right.
    ''' </summary>
    Sub Fill(ByVal form As MadMinute)
        For k = 1 To 30
            Dim top = If(k = 30, 0, k Mod 9 + 1), bottom = (k * 7) Mod 9 + 1
            Boxes.Problem(form, k, CStr(top), CStr(bottom), If(k <= 25, CStr(top * bottom), If(k <= 28, {"  ", "300", "twelve"}(k - 26), "")))
        Next
    End Sub

    Function State(ByVal form As MadMinute) As String
        If form Is Nothing Then Return ""
        Return String.Format("score={0} answers={1} status={2}", form.TotalScore, String.Join(",", Boxes.Typed(form)), form.txtTestActiveStat.Text)
    End Function

    ''' <summary>Runs a scene in a child process; it must exit with 0 and no exception trace within 30 seconds.</summary>
    Function Run(ByVal scene As String) As String()
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(Child).Assembly.CodeBase).LocalPath & """ " & scene) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Process.Start(start)
            Dim errors = p.StandardError.ReadToEndAsync(), output = p.StandardOutput.ReadToEndAsync()
            ' Well inside the minute, so that a finish that does nothing is not rescued by the timer.
            If Not p.WaitForExit(30000) Then p.Kill()
            p.WaitForExit()
            Assert.True(p.ExitCode = 0 AndAlso Not errors.Result.Contains("Exception"), p.ExitCode & output.Result & errors.Result)
            Return output.Result.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Module
