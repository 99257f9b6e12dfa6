''' <summary>
''' Dismisses the about dialog by hiding it and bringing Form1 back to front.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Form1.Activate()
        Form1.Show()
        Me.Hide()
    End Sub

End Class
