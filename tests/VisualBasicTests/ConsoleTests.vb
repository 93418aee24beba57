''' <summary>
''' Runs the built exercise programs under Mono and checks what they print and how they end.
''' Exercises 5 and 4 go through TerminalRun, which gives them a terminal so key reads work.
''' Exercise 3 uses plain redirected pipes through the Exercise3 helper instead, which feeds all
''' input at once and reads output to the end.
''' </summary>
Public Class ConsoleTests
    <Fact>
    Sub Exercise5Module1EchoesTheNameAndWaitsForQ()
        Dim run As New TerminalRun("exercise5console.exe")
        run.WaitFor("First name: ")
        run.Type("Ann" & vbLf)
        run.WaitFor("Press Q or q to exit...")
        Assert.Contains("Your first name: Ann" & vbCrLf, run.Output)
        run.Type("x")
        ' Typing x must not end the program, so it is still running after two seconds.
        Assert.False(run.Ended(2))
        run.Type("q")
        Assert.True(run.Ended(20))
        Assert.Equal(0, run.ExitCode)
    End Sub

    <Fact>
    Sub Exercise4PaintsTheAreaAndTheRectangleThenEndsOnEnter()
        Dim run As New TerminalRun("exercise4.exe")
        run.WaitFor("Rectangle")
        run.Type(vbLf)
        Assert.True(run.Ended(20))
        Assert.Equal(0, run.ExitCode)
        Assert.Equal(31 * 31 + 19 * 21, run.Output.Count(Function(c) c = " "c))
    End Sub

    Private Shared Function Exercise3(input As String) As String
        Dim info As New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "exercise3.exe"))
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        Using program = Process.Start(info)
            program.StandardInput.Write(input)
            ' Closing standard input ends the program's input, so a further read returns instead
            ' of blocking, and ReadToEnd can finish.
            program.StandardInput.Close()
            Dim output = program.StandardOutput.ReadToEnd()
            Assert.True(program.WaitForExit(10000))
            Return output
        End Using
    End Function

    <Fact>
    Sub Exercise3EchoesTheNameAndEndsAtTheNextLine()
        ' Pipes do not echo the typed name, so the next prompt follows directly, and lines end in
        ' a bare vbLf rather than the terminal's vbCrLf.
        Assert.Equal("First name: Your first name: Ann" & vbLf & "Press Enter to exit..." & vbLf, Exercise3("Ann" & vbLf & vbLf))
        Assert.Equal("First name: Your first name: " & vbLf & "Press Enter to exit..." & vbLf, Exercise3(""))
    End Sub
End Class
