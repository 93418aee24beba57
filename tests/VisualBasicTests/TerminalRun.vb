''' <summary>
''' A console program run in a terminal: util-linux's script gives it a pty, as Mono's
''' Console.ReadKey and cursor moves need, and the test types into it and reads what it shows.
''' </summary>
Friend Class TerminalRun
    ReadOnly Program As Process
    ReadOnly Reader As Thread
    ReadOnly Screen As New System.Text.StringBuilder()

    Sub New(exe As String)
        Dim path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe)
        Dim info As New ProcessStartInfo("script", "-qec ""stty cols 80 rows 40; exec mono " & path & """ /dev/null")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        info.EnvironmentVariables("TERM") = "xterm"
        Program = Process.Start(info)
        Reader = New Thread(Sub()
                                Dim c = Program.StandardOutput.Read()
                                While c >= 0
                                    SyncLock Screen
                                        Screen.Append(ChrW(c))
                                    End SyncLock
                                    c = Program.StandardOutput.Read()
                                End While
                            End Sub)
        Reader.IsBackground = True
        Reader.Start()
    End Sub

    ReadOnly Property Output As String
        Get
            SyncLock Screen
                Return Screen.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>Waits up to 20 seconds until the program has shown the text.</summary>
    Sub WaitFor(text As String)
        Dim deadline = Date.Now.AddSeconds(20)
        While Not Output.Contains(text)
            If Date.Now > deadline Then Throw New TimeoutException("""" & text & """ not shown in: " & Output)
            Thread.Sleep(50)
        End While
    End Sub

    Sub Type(keys As String)
        Program.StandardInput.Write(keys)
        Program.StandardInput.Flush()
    End Sub

    ''' <summary>True when the program ends within the given seconds, with all it wrote read.</summary>
    Function Ended(seconds As Integer) As Boolean
        If Not Program.WaitForExit(seconds * 1000) Then Return False
        Reader.Join()
        Return True
    End Function

    ReadOnly Property ExitCode As Integer
        Get
            Return Program.ExitCode
        End Get
    End Property
End Class
