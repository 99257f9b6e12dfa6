''' <summary>
''' The child process of ExitTests, as End ends whatever process runs it: shows Form1, then
''' clicks the member that args(0) names, or closes the form where it says "close".
''' </summary>
Friend Module ExitHelper
    Public Sub Main(ByVal args As String())
        MainForm.Show()
        Console.WriteLine("shown")
        If args(0) = "close" Then
            MainForm.Close()
        Else
            Click(Member(args(0)))
        End If
        Console.WriteLine("still running")
        Environment.Exit(3)
    End Sub
End Module
