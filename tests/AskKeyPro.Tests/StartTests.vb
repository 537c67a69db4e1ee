Public Class StartTests

    ''' <summary>
    ''' The start command: My.Application creates Form1 from its resources, and the trial check
    ''' in Form1_Load ends the process at once with exit code 0.
    ''' </summary>
    <Fact>
    Public Sub ProgramStartsAndEndsAtTheTrialCheck()
        Dim start As New ProcessStartInfo("mono", """" & GetType(AskKeyPro.Form1).Assembly.Location & """")
        start.UseShellExecute = False
        Using program As Process = Process.Start(start)
            Assert.True(program.WaitForExit(30000), "the program did not end")
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

End Class
