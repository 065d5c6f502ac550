''' <summary>
''' The start: the built program, run as a user runs it, opens frmMain through My.Application and
''' keeps running until it is ended.
''' </summary>
<TestFixture>
Public Class StartTests

    <Test>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe As String = System.IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "ShoppersCompanion.exe")
        Dim info As New System.Diagnostics.ProcessStartInfo("mono", """" & exe & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Using program As System.Diagnostics.Process = System.Diagnostics.Process.Start(info)
            Dim exited As Boolean = program.WaitForExit(8000)
            If Not exited Then program.Kill()
            Assert.That(exited, [Is].False, "the program died on start: " & If(exited, program.StandardError.ReadToEnd(), ""))
        End Using
    End Sub
End Class
