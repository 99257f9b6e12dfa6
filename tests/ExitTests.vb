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
        Dim run As Tuple(Of String, Integer) = RunHelper(way)
        Assert.Equal("shown", run.Item1)
        Assert.Equal(0, run.Item2)
    End Sub
End Class
