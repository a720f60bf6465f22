''' <summary>
''' Checks the program's start: the first run inside the test host and a real start in its own
''' process. The first test reads what Run's start left behind: the database file, the first two
''' windows shown, the open connections and the year list on Form1. The second starts WelvaZa.exe
''' under mono and quits it with the Escape key through xdotool.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstRunMakesTheDatabaseAsksForTheTaxOfficeAndShowsForm1()
        Run(Sub()
                Assert.True(IO.File.Exists(IO.Path.Combine(Dir, "Zt.mdb")))
                Assert.Equal("MessageBoxForm", Seen(0).Split(":"c)(0))
                Assert.StartsWith("Form2", Seen(1))
                Dim f1 = Forms.Form1
                Assert.True(f1.Visible)
                Assert.Equal(ConnectionState.Open, Global.WelvaZa.Module1.dbZvit.State)
                Assert.Equal(ConnectionState.Open, Global.WelvaZa.Module1.dbSpr.State)
                Assert.Equal(2018, f1.cmbYR.Items(0))
                ' The year list runs from 2018 up to the current year.
                Assert.Equal(Year(Now), f1.cmbYR.Items(f1.cmbYR.Items.Count - 1))
                Assert.Equal("1606", Global.WelvaZa.Module1.Inf(1))
            End Sub)
    End Sub

    ''' <summary>The program in its own process: Esc on Form1 (its cancel button "E") ends it.</summary>
    <Fact>
    Public Sub EscapeOnForm1QuitsTheProgram()
        Dim xdotool = Function(args As String) As String()
                          Dim p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                          Return p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                      End Function
        ' Windows named WelvaZa that already exist are recorded, so the new one is found with
        ' Except.
        Dim before = xdotool("search --name WelvaZa")
        Dim program = Process.Start(New ProcessStartInfo("mono", "WelvaZa.exe") With {.WorkingDirectory = Dir, .UseShellExecute = False})
        Dim window As String = Nothing
        ' The window is polled for up to 150 × 200 ms, that is 30 s.
        For i As Integer = 1 To 150
            window = xdotool("search --onlyvisible --name WelvaZa").Except(before).FirstOrDefault()
            If window IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(window)
        Assert.False(program.HasExited)
        xdotool("windowfocus --sync " & window)
        xdotool("key Escape")
        Assert.True(program.WaitForExit(20000))
        ' Escape must end the process normally with exit code 0 within 20 s.
        Assert.Equal(0, program.ExitCode)
    End Sub
End Class
