''' <summary>
''' Shows the welcome box, clicks its OK, then checks both window titles, that the main window
''' appears and that the box hides.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OkOnTheWelcomeBoxShowsTheMainWindowAndHidesTheBox()
        OnUi(Sub()
                 Dim welcome As AboutBox1 = WindowsApplication1.My.MyProject.Forms.AboutBox1
                 welcome.Show()
                 Assert.Equal("Welcomes You", welcome.Text)
                 Click(welcome.OKButton)
                 Assert.True(MainForm.Visible)
                 Assert.Equal("B.E. GPA Calculator", MainForm.Text)
                 Assert.False(welcome.Visible)
             End Sub)
    End Sub
End Class
