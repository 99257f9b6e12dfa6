''' <summary>
''' Each way out ends the program. End ends the test runner too, so ExitHelper takes each way in a
''' child process, which prints "shown" before it and "still running" after it.
''' </summary>
Public Class ExitTests
    <Theory>
    <InlineData("Button5")>
    <InlineData("Button81")>
    <InlineData("ExitToolStripMenuItem")>
    <InlineData("close")>
    Public Sub EachWayOutEndsTheProgram(ByVal way As String)
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(ExitTests).Assembly.CodeBase).LocalPath & """ " & way)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using child As Process = Process.Start(start)
            Dim ended As Boolean = child.WaitForExit(60000)
            If Not ended Then child.Kill()
            Assert.True(ended)
            Assert.Equal("shown", child.StandardOutput.ReadToEnd().Trim())
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub
End Class
