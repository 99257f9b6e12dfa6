' Drives the menu items and the Clock Board timer through the shared UI thread, and reads message
' boxes back with ClickForMessage. The calculator and video tests change the process-wide PATH and
' the current directory, then restore them in Finally blocks so that later tests see the
' originals. The whole-second timer test runs in a child process with its clock held still,
' because a live clock rarely lands on a whole second.
Imports System.IO

''' <summary>The menu's jobs and the Clock Board, through Form1 and AboutBox1 as the program makes them.</summary>
Public Class MenuTests
    <Fact>
    Public Sub IntroductionAndContactUsShowTheirMessages()
        OnUi(Sub()
                 ' The title and the text must match exactly, including the line break and the
                 ' indentation of the second line.
                 Assert.Equal({"Introduction", "A simple & fast calculator for computing CGPA Mark( Out of 10) using grade marks of B.E. subjects on the whole." & vbCrLf & "            Thank You!!!"},
                              ClickForMessage(MainForm.IntroductionToolStripMenuItem))
                 Assert.Equal({"Contact Us", "Mobile: +91 0000000000" & vbCrLf & "Email   : support@gradetool.example"},
                              ClickForMessage(MainForm.ContactUsToolStripMenuItem))
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutUsShowsTheAboutBoxAgainAndItsOkReturnsToTheMainWindow()
        OnUi(Sub()
                 ' This is the same default instance that StartTests shows. Clicking OK first
                 ' hides it, whatever state an earlier test left it in.
                 Dim about As AboutBox1 = WindowsApplication1.My.MyProject.Forms.AboutBox1
                 Click(about.OKButton)
                 Assert.False(about.Visible)
                 Click(MainForm.AboutUsToolStripMenuItem)
                 Assert.True(about.Visible)
                 Click(about.OKButton)
                 Assert.False(about.Visible)
                 Assert.True(MainForm.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorStartsCalcExeFromThePath()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim calc As String = Path.Combine(folder, "calc.exe")
        ' A shell script named calc.exe touches a "ran" file, which proves that it was started.
        ' chmod makes the script executable.
        File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch """ & Path.Combine(folder, "ran") & """" & vbLf)
        Process.Start("chmod", "+x """ & calc & """").WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        ' The temporary folder is put first on PATH, so the script is found before any other
        ' calc.exe.
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & oldPath)
        Try
            OnUi(Sub() Click(MainForm.CalculatorToolStripMenuItem))
            Dim waited As Integer = 0
            ' The started process runs on its own, so the test polls every 100 ms and gives up
            ' after 10 seconds.
            Do Until File.Exists(Path.Combine(folder, "ran")) OrElse waited >= 10000
                Threading.Thread.Sleep(100)
                waited += 100
            Loop
            Assert.True(File.Exists(Path.Combine(folder, "ran")))
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            ' Deleting the folder recursively also removes the script and the "ran" marker.
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub VideoDemoHandsDemoWmvBesideTheProgramToTheShell()
        Dim programFolder As String = Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath)
        Dim oldFolder As String = Environment.CurrentDirectory
        ' The relative name "Demo.wmv" resolves against the current directory, which is set here
        ' to the program's folder.
        Environment.CurrentDirectory = programFolder
        Try
            Assert.True(File.Exists("Demo.wmv"))
            ' Mono hands no data file to a player: it refuses one that is there with "Access
            ' denied", where a missing one gives error 2, "Cannot find the specified file".
            Dim refused As Exception = Record.Exception(Sub() OnUi(Sub() Click(MainForm.HowToUseToolStripMenuItem)))
            ' Invoke wraps the handler's exception in a TargetInvocationException, and OnUi
            ' rethrows it. The shell error is therefore the inner exception.
            Dim shell As ComponentModel.Win32Exception = Assert.IsType(Of ComponentModel.Win32Exception)(refused.InnerException)
            ' Any code other than 2 shows that the file was found and then refused.
            Assert.NotEqual(2, shell.NativeErrorCode)
        Finally
            Environment.CurrentDirectory = oldFolder
        End Try
    End Sub

    <Fact>
    Public Sub OneTimerTickWritesTheTimeAndTodaysDateOnEverySemestersClockBoard()
        OnUi(Sub()
                 Tick(MainForm.Timer1)
                 Dim boards As New List(Of GroupBox)
                 ' Walks the whole control tree recursively, keeping only the "Clock Board" group
                 ' boxes that sit directly on a tab page.
                 Dim visit As Action(Of Control) = Sub(parent)
                                                       For Each child As Control In parent.Controls
                                                           If child.Text = "Clock Board" AndAlso TypeOf parent Is TabPage Then boards.Add(CType(child, GroupBox))
                                                           visit(child)
                                                       Next
                                                   End Sub
                 visit(MainForm)
                 ' 48 boards means six branches times eight semesters.
                 Assert.Equal(48, boards.Count)
                 For Each board As GroupBox In boards
                     Dim texts As List(Of String) = board.Controls.OfType(Of TextBox)().Select(Function(box) box.Text).ToList()
                     Assert.Equal(2, texts.Count)
                     ' CStr formats the date in the current culture, so the box must use that same
                     ' format.
                     Assert.Contains(CStr(Date.Today), texts)
                     Assert.Contains(texts, Function(shown) System.Text.RegularExpressions.Regex.IsMatch(shown, "^\d\d:\d\d:\d\d$"))
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub ATickOnAWholeSecondShowsThatSecond()
        ' At a whole second TimeSpan.ToString writes no fraction: "14:05:09", not "14:05:09.1234567".
        Dim run As Tuple(Of String, Integer) = RunHelper("Timer1", "2026-12-17 14:05:09")
        ' The output is trimmed and split on a bare line feed, which is the child's newline on
        ' Unix. Exit code 0 comes from the helper's own Environment.Exit(0) after printing.
        Assert.Equal("shown" & vbLf & "14:05:09", run.Item1)
        Assert.Equal(0, run.Item2)
    End Sub
End Class
