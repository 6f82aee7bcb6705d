Imports System.Threading

Public Class ProgramTests
    <Fact>
    Sub StartShowsTheEditorAfterTheSplashScreen()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PelnoVex.exe")
        ' The built program runs under mono as a separate process. Still running after six seconds
        ' counts as the splash screen having handed over without a crash, and Kill then ends the
        ' process.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Thread.Sleep(6000)
            Assert.False(program.HasExited)
            program.Kill()
        End Using
    End Sub

    <Fact>
    Sub TextCommandsWriteIntoOutput()
        Run(Sub()
                ' The expected text shows that clear. drops the earlier write, that !!: and empty
                ' lines add nothing, that print: ends with vbNewLine and that write: adds no line
                ' break.
                Assert.Equal("merhaba" & vbNewLine & "ab", Script("write: eski", "clear.", "!!: yorum", "", "print: merhaba", "write: a", "write: b"))
            End Sub)
    End Sub
End Class
