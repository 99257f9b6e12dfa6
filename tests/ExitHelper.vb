''' <summary>
''' The child process of ExitTests, as End ends whatever process runs it: shows Form1, then
''' clicks the member that args(0) names, or closes the form where it says "close". Where it says
''' "Timer1", it ticks the Clock Board's timer once and prints the time that it shows.
''' </summary>
Friend Module ExitHelper
    Public Sub Main(ByVal args As String())
        MainForm.Show()
        Console.WriteLine("shown")
        If args(0) = "close" Then
            MainForm.Close()
        ElseIf args(0) = "Timer1" Then
            Tick(MainForm.Timer1)
            Console.WriteLine(MainForm.TextBox2.Text)
            Environment.Exit(0)
        Else
            Click(Member(args(0)))
        End If
        Console.WriteLine("still running")
        Environment.Exit(3)
    End Sub
End Module
