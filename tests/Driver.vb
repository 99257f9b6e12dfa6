Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: every call runs on one thread, as the forms and
''' their default instances (My.Forms) belong to the thread that made them.
''' </summary>
Friend Module Driver
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly UiThread As Threading.Thread = StartUiThread()

    Private Function StartUiThread() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                          For Each job As Action In Work.GetConsumingEnumerable()
                                              job()
                                          Next
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the forms' thread and hands back what it threw.</summary>
    Friend Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New Threading.ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Form1 as the program makes it: the default instance that AboutBox1's OK shows.</summary>
    Friend ReadOnly Property MainForm As Form1
        Get
            Return WindowsApplication1.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>A control or menu item of Form1, by its field's name.</summary>
    Friend Function Member(ByVal name As String) As Object
        Return GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(MainForm, Nothing)
    End Function

    ''' <summary>
    ''' Raises Click on a button or a menu item, which runs the handlers joined to it, even on a
    ''' tab that is not shown.
    ''' </summary>
    Friend Sub Click(ByVal target As Object)
        target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises Tick on a timer, which runs the handlers joined to it.</summary>
    Friend Sub Tick(ByVal target As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs ExitHelper with way in a child process, and returns what it printed and its exit code.
    ''' Where stoppedAt is given, the child's clock stands still at that time (faketime -f). Fails
    ''' where the child has not ended within a minute.
    ''' </summary>
    Friend Function RunHelper(ByVal way As String, Optional ByVal stoppedAt As String = Nothing) As Tuple(Of String, Integer)
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(Driver).Assembly.CodeBase).LocalPath & """ " & way)
        If stoppedAt IsNot Nothing Then start = New ProcessStartInfo("faketime", "-f """ & stoppedAt & """ mono " & start.Arguments)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using child As Process = Process.Start(start)
            Dim ended As Boolean = child.WaitForExit(60000)
            If Not ended Then child.Kill()
            Assert.True(ended)
            Return Tuple.Create(child.StandardOutput.ReadToEnd().Trim(), child.ExitCode)
        End Using
    End Function

    ''' <summary>
    ''' Clicks target and returns the title and the text of the message box that it opens, which
    ''' it closes; Nothing in both where none opened.
    ''' </summary>
    Friend Function ClickForMessage(ByVal target As Object) As String()
        Dim seen As String() = {Nothing, Nothing}
        Using watch As New Timer()
            watch.Interval = 20
            AddHandler watch.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           If box.GetType().Name = "MessageBoxForm" Then
                                               seen = {box.Text, CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))}
                                               box.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            watch.Start()
            Click(target)
        End Using
        Return seen
    End Function
End Module
