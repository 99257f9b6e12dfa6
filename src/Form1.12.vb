' Handles the Mechanical pages of a GPA calculator: each year's calculate handler takes a
' credit-weighted average of several grade combo boxes, reset handlers blank combo box text, and
' exit handlers end the program. A calculate handler fills a weight array with fixed per-subject
' credits and sets t to their total. It checks that every subject box has a selection, turns each
' box into an integer through gr, and divides the weighted sum by t. The result is rounded to
' three places and shown in a message box; if any box is empty, only an error box appears. The
' handlers share no state beyond the form's controls, so they can run in any order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "2011 Mechanical"
    ''' <summary>
    ''' Calculates the GPA from the nine boxes ComboBox207 down to ComboBox199, each paired by
    ''' position with the weight at the same index.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        'mechanical
        Dim gpa As Decimal
        ' Upper bound 9 gives ten slots. Only indices 0 to 8 are filled and summed, so slot 9
        ' stays 0 and never reaches the result.
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 4
        weight(2) = 3
        weight(3) = 3
        weight(4) = 4
        weight(5) = 4
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' t must equal the sum of the weights (4+4+3+3+4+4+2+2+2 = 28) for the result to be a
        ' weighted mean on the scale of the gr values; update it whenever a weight changes.
        t = 28
        'mechanical
        grade = ((ComboBox207.SelectedItem <> "") And (ComboBox206.SelectedItem <> "") And (ComboBox205.SelectedItem <> "") And (ComboBox204.SelectedItem <> "") And (ComboBox203.SelectedItem <> "") And (ComboBox202.SelectedItem <> "") And (ComboBox201.SelectedItem <> "") And (ComboBox200.SelectedItem <> "") And (ComboBox199.SelectedItem <> ""))
        ' The check above uses And, not AndAlso, so every box is tested. A box with no selection
        ' compares equal to the empty string, so one missing grade sends control to the error
        ' message and nothing is summed.
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox207)
            ' The box order here must match the weight order above; swapping two boxes silently
            ' gives a subject the wrong credit.
            count(1) = gr(ComboBox206)
            count(2) = gr(ComboBox205)
            count(3) = gr(ComboBox204)
            count(4) = gr(ComboBox203)
            count(5) = gr(ComboBox202)
            count(6) = gr(ComboBox201)
            count(7) = gr(ComboBox200)
            count(8) = gr(ComboBox199)
            'mechanical
            sum = 0
            ' 9 - 1 = 8, so the loop covers exactly the nine filled indices.
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            ' Dividing two Integers with / yields a Double, which is then stored as Decimal. For
            ' example, values 8,8,7,7,9,9,6,6,6 give 32+32+21+21+36+36+12+12+12 = 214, and 214/28
            ' = 7.642857..., shown as 7.643.
            gpa = sum / t
            ' Decimal.Round with two arguments rounds midpoints to the even digit at the third
            ' decimal place.
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2012 Mechanical"
    ''' <summary>
    ''' Calculates the GPA the same way from ComboBox216 down to ComboBox208, with its own weight
    ''' pattern.
    ''' </summary>
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        'Mechanical
        Dim gpa As Decimal
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 3
        weight(2) = 4
        weight(3) = 3
        weight(4) = 4
        weight(5) = 3
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' 4+3+4+3+4+3+2+2+2 = 27. A quick check: if all nine values are 7, the sum is 189 and
        ' 189/27 gives exactly 7.
        t = 27
        'mechanical
        grade = ((ComboBox216.SelectedItem <> "") And (ComboBox215.SelectedItem <> "") And (ComboBox214.SelectedItem <> "") And (ComboBox213.SelectedItem <> "") And (ComboBox212.SelectedItem <> "") And (ComboBox211.SelectedItem <> "") And (ComboBox210.SelectedItem <> "") And (ComboBox209.SelectedItem <> "") And (ComboBox208.SelectedItem <> ""))
        ' Every one of the nine boxes must have a selection, or only the error box is shown.
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox216)
            count(1) = gr(ComboBox215)
            count(2) = gr(ComboBox214)
            count(3) = gr(ComboBox213)
            count(4) = gr(ComboBox212)
            count(5) = gr(ComboBox211)
            count(6) = gr(ComboBox210)
            count(7) = gr(ComboBox209)
            count(8) = gr(ComboBox208)
            'mechanical
            sum = 0
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            ' Same Integer-to-Decimal division as the other handlers; a total that does not match
            ' t would push every result off scale.
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2013 Mechanical"
    ''' <summary>
    ''' Calculates the GPA from ComboBox225 down to ComboBox217.
    ''' </summary>
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        'Mechanical
        Dim gpa As Decimal
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 3
        weight(2) = 3
        weight(3) = 4
        weight(4) = 3
        weight(5) = 3
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' 4+3+3+4+3+3+2+2+2 = 26.
        t = 26
        'mechanical
        grade = ((ComboBox225.SelectedItem <> "") And (ComboBox224.SelectedItem <> "") And (ComboBox223.SelectedItem <> "") And (ComboBox222.SelectedItem <> "") And (ComboBox221.SelectedItem <> "") And (ComboBox220.SelectedItem <> "") And (ComboBox219.SelectedItem <> "") And (ComboBox218.SelectedItem <> "") And (ComboBox217.SelectedItem <> ""))
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox225)
            count(1) = gr(ComboBox224)
            count(2) = gr(ComboBox223)
            count(3) = gr(ComboBox222)
            count(4) = gr(ComboBox221)
            count(5) = gr(ComboBox220)
            count(6) = gr(ComboBox219)
            count(7) = gr(ComboBox218)
            count(8) = gr(ComboBox217)
            'mechanical
            sum = 0
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            ' Example: a value of 10 in the first box and 5 in the other eight gives 40 + 5*22 =
            ' 150, and 150/26 = 5.769230..., shown as 5.769.
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2014 Mechanical"
    ''' <summary>
    ''' Calculates the GPA from ComboBox234 down to ComboBox226.
    ''' </summary>
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        'Mechanical
        Dim gpa As Decimal
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 3
        weight(2) = 4
        weight(3) = 3
        weight(4) = 3
        weight(5) = 3
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' 4+3+4+3+3+3+2+2+2 = 26. The total matches the 2013 handler, but the 4-credit slots sit
        ' at indices 0 and 2 instead of 0 and 3.
        t = 26
        'mechanical
        grade = ((ComboBox234.SelectedItem <> "") And (ComboBox233.SelectedItem <> "") And (ComboBox232.SelectedItem <> "") And (ComboBox231.SelectedItem <> "") And (ComboBox230.SelectedItem <> "") And (ComboBox229.SelectedItem <> "") And (ComboBox228.SelectedItem <> "") And (ComboBox227.SelectedItem <> "") And (ComboBox226.SelectedItem <> ""))
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox234)
            count(1) = gr(ComboBox233)
            count(2) = gr(ComboBox232)
            count(3) = gr(ComboBox231)
            count(4) = gr(ComboBox230)
            count(5) = gr(ComboBox229)
            count(6) = gr(ComboBox228)
            count(7) = gr(ComboBox227)
            count(8) = gr(ComboBox226)
            'mechanical
            sum = 0
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            ' A high value in the third box counts for 4/26 of the result here, against 3/26 in
            ' the 2013 handler.
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2015 Mechanical"
    ''' <summary>
    ''' Calculates the GPA from ComboBox243 down to ComboBox235.
    ''' </summary>
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        'Mechanical
        Dim gpa As Decimal
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 3
        weight(1) = 3
        weight(2) = 4
        weight(3) = 4
        weight(4) = 4
        weight(5) = 3
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' 3+3+4+4+4+3+2+2+2 = 27. Here the three 4-credit subjects are indices 2 to 4.
        t = 27
        'mechanical
        grade = ((ComboBox243.SelectedItem <> "") And (ComboBox242.SelectedItem <> "") And (ComboBox241.SelectedItem <> "") And (ComboBox240.SelectedItem <> "") And (ComboBox239.SelectedItem <> "") And (ComboBox238.SelectedItem <> "") And (ComboBox237.SelectedItem <> "") And (ComboBox236.SelectedItem <> "") And (ComboBox235.SelectedItem <> ""))
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox243)
            count(1) = gr(ComboBox242)
            count(2) = gr(ComboBox241)
            count(3) = gr(ComboBox240)
            count(4) = gr(ComboBox239)
            count(5) = gr(ComboBox238)
            count(6) = gr(ComboBox237)
            count(7) = gr(ComboBox236)
            count(8) = gr(ComboBox235)
            'mechanical
            sum = 0
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            ' Example: 10 in the three 4-credit boxes and 6 elsewhere gives 120 + 6*15 = 210, and
            ' 210/27 = 7.777..., shown as 7.778.
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2016 Mechanical"
    ''' <summary>
    ''' Calculates the GPA from ComboBox252 down to ComboBox244; the weight pattern and t are
    ''' identical to the 2013 handler.
    ''' </summary>
    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        'Mechanical
        Dim gpa As Decimal
        Dim weight(9), count(9), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 3
        weight(2) = 3
        weight(3) = 4
        weight(4) = 3
        weight(5) = 3
        weight(6) = 2
        weight(7) = 2
        weight(8) = 2
        ' 4+3+3+4+3+3+2+2+2 = 26.
        t = 26
        'mechanical
        grade = ((ComboBox252.SelectedItem <> "") And (ComboBox251.SelectedItem <> "") And (ComboBox250.SelectedItem <> "") And (ComboBox249.SelectedItem <> "") And (ComboBox248.SelectedItem <> "") And (ComboBox247.SelectedItem <> "") And (ComboBox246.SelectedItem <> "") And (ComboBox245.SelectedItem <> "") And (ComboBox244.SelectedItem <> ""))
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox252)
            count(1) = gr(ComboBox251)
            count(2) = gr(ComboBox250)
            count(3) = gr(ComboBox249)
            count(4) = gr(ComboBox248)
            count(5) = gr(ComboBox247)
            count(6) = gr(ComboBox246)
            count(7) = gr(ComboBox245)
            count(8) = gr(ComboBox244)
            'mechanical
            sum = 0
            For i = 0 To 9 - 1
                sum = sum + count(i) * weight(i)
            Next i
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2017 Mechanical"
    ''' <summary>
    ''' Calculates the GPA over five subjects read from ComboBox261 to ComboBox258 and then
    ''' ComboBox255; ComboBox257 and ComboBox256 are not read.
    ''' </summary>
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        'Mechanical
        Dim gpa As Decimal
        ' Upper bound 5 gives six slots, and only indices 0 to 4 are used.
        Dim weight(5), count(5), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 3
        weight(2) = 3
        weight(3) = 3
        ' This one subject carries 12 of the 25 credits, nearly half the result. For example, 10
        ' here and 0 elsewhere gives 120/25 = 4.8.
        weight(4) = 12
        ' 4+3+3+3+12 = 25.
        t = 25
        'mechanical
        grade = ((ComboBox261.SelectedItem <> "") And (ComboBox260.SelectedItem <> "") And (ComboBox259.SelectedItem <> "") And (ComboBox258.SelectedItem <> "") And (ComboBox255.SelectedItem <> ""))
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox261)
            count(1) = gr(ComboBox260)
            count(2) = gr(ComboBox259)
            count(3) = gr(ComboBox258)
            count(4) = gr(ComboBox255)
            'mechanical
            sum = 0
            ' 5 - 1 = 4, matching the five filled slots.
            For i = 0 To 5 - 1
                sum = sum + count(i) * weight(i)
            Next i
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
#Region "2011 2012 2013 2014 2015 2016 2017 RESET TEXTS"

#Region " 2011 Mechanical"

    ''' <summary>
    ''' Blanks the displayed text of ComboBox198 down to ComboBox190.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        ComboBox198.Text = ""
        ComboBox197.Text = ""
        ComboBox196.Text = ""
        ComboBox195.Text = ""
        ComboBox194.Text = ""
        ComboBox193.Text = ""
        ComboBox192.Text = ""
        ComboBox191.Text = ""
        ComboBox190.Text = ""
        'mechanical
    End Sub
#End Region
#Region " 2012 Mechanical"
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button71 calculation reads.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        'mechanical
        ComboBox207.Text = ""
        ComboBox206.Text = ""
        ComboBox205.Text = ""
        ComboBox204.Text = ""
        ComboBox203.Text = ""
        ComboBox202.Text = ""
        ComboBox201.Text = ""
        ComboBox200.Text = ""
        ComboBox199.Text = ""
        'mechanical
    End Sub
#End Region
#Region " 2013 Mechanical "
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button74 calculation reads.
    ''' </summary>
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        'mechanical
        ComboBox216.Text = ""
        ComboBox215.Text = ""
        ComboBox214.Text = ""
        ComboBox213.Text = ""
        ComboBox212.Text = ""
        ComboBox211.Text = ""
        ComboBox210.Text = ""
        ComboBox209.Text = ""
        ComboBox208.Text = ""

    End Sub
#End Region
#Region " 2014 Mechanical "
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button77 calculation reads.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        'mechanical
        ComboBox225.Text = ""
        ComboBox224.Text = ""
        ComboBox223.Text = ""
        ComboBox222.Text = ""
        ComboBox221.Text = ""
        ComboBox220.Text = ""
        ComboBox219.Text = ""
        ComboBox218.Text = ""
        ComboBox217.Text = ""
        'mechanical
    End Sub
#End Region
#Region "2015 Mechanical"
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button80 calculation reads.
    ''' </summary>
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        'mechanical
        ComboBox234.Text = ""
        ComboBox233.Text = ""
        ComboBox232.Text = ""
        ComboBox231.Text = ""
        ComboBox230.Text = ""
        ComboBox229.Text = ""
        ComboBox228.Text = ""
        ComboBox227.Text = ""
        ComboBox226.Text = ""

    End Sub
#End Region
#Region "2016 Mechanical"
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button83 calculation reads.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ComboBox243.Text = ""
        ComboBox242.Text = ""
        ComboBox241.Text = ""
        ComboBox240.Text = ""
        ComboBox239.Text = ""
        ComboBox238.Text = ""
        ComboBox237.Text = ""
        ComboBox236.Text = ""
        ComboBox235.Text = ""
        'mechanical
    End Sub
#End Region
#Region "2017 Mechanical"
    ''' <summary>
    ''' Blanks the text of the nine boxes the Button86 calculation reads.
    ''' </summary>
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        'mechanical
        ComboBox252.Text = ""
        ComboBox251.Text = ""
        ComboBox250.Text = ""
        ComboBox249.Text = ""
        ComboBox248.Text = ""
        ComboBox247.Text = ""
        ComboBox246.Text = ""
        ComboBox245.Text = ""
        ComboBox244.Text = ""
        'mechanical
    End Sub
#End Region
#Region "2018 Mechanical"

    ''' <summary>
    ''' Blanks the text of the five boxes the Button89 calculation reads.
    ''' </summary>
    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        'mechanical
        ComboBox261.Text = ""
        ComboBox260.Text = ""
        ComboBox259.Text = ""
        ComboBox258.Text = ""
        ComboBox255.Text = ""

        'mechanical
    End Sub
#End Region
#Region "2011 2012 2013 2014 2015 2016 2017 EXIT BUTTONS"

#Region "2011 Exit Button"
    ''' <summary>
    ''' End stops the whole application at once, not just this form, without running further Visual
    ''' Basic code such as closing handlers.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        End
    End Sub
#End Region
#Region "2012 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        End
    End Sub
#End Region
#Region "2013 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        End
    End Sub
#End Region
#Region "2014 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        End
    End Sub
#End Region
#Region "2015 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        End
    End Sub
#End Region
#Region "2016 Exit Button"

    ''' <summary>
    ''' Same immediate End. The declaration has no Handles clause, so nothing in this file attaches
    ''' it to a click.
    ''' </summary>
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub
#End Region
#Region "2017 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        End
    End Sub
#End Region
#Region "2018 Exit Button"

    ''' <summary>
    ''' Same immediate End as Button66_Click.
    ''' </summary>
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        End
    End Sub

#End Region


#End Region
#End Region
#Region "2018 Mechanical"
    ''' <summary>
    ''' Eight subjects, read from ComboBox342 down to ComboBox335.
    ''' </summary>
    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        'Mechanical
        Dim gpa As Decimal
        ' Upper bound 8 gives nine slots for eight subjects, and index 8 is never filled or
        ' summed.
        Dim weight(8), count(8), i, sum, t As Integer
        Dim grade As Boolean
        weight(0) = 4
        weight(1) = 4
        weight(2) = 3
        weight(3) = 3
        ' The fifth subject, ComboBox338, carries the largest weight in this set, 5 credits.
        weight(4) = 5
        weight(5) = 4
        weight(6) = 2
        weight(7) = 2
        ' 4+4+3+3+5+4+2+2 = 27.
        t = 27
        'mechanical
        grade = ((ComboBox342.SelectedItem <> "") And (ComboBox341.SelectedItem <> "") And (ComboBox340.SelectedItem <> "") And (ComboBox339.SelectedItem <> "") And (ComboBox338.SelectedItem <> "") And (ComboBox337.SelectedItem <> "") And (ComboBox336.SelectedItem <> "") And (ComboBox335.SelectedItem <> ""))
        ' All eight boxes must have a selection; one blank box shows the error instead.
        If grade = True Then
            'mechanical
            count(0) = gr(ComboBox342)
            count(1) = gr(ComboBox341)
            count(2) = gr(ComboBox340)
            count(3) = gr(ComboBox339)
            count(4) = gr(ComboBox338)
            count(5) = gr(ComboBox337)
            count(6) = gr(ComboBox336)
            count(7) = gr(ComboBox335)
            'mechanical
            sum = 0
            ' 9 - 2 = 7, so the loop covers indices 0 to 7, exactly the eight filled slots.
            For i = 0 To 9 - 2
                sum = sum + count(i) * weight(i)
            Next i
            ' Example: 9 in every box except 4 in ComboBox338 gives 9*22 + 4*5 = 218, and 218/27 =
            ' 8.074074..., shown as 8.074.
            gpa = sum / t
            MsgBox("GPA......  " & Decimal.Round(gpa, 3) & "     ", MsgBoxStyle.Information, "GPA Result (For 10)")
        Else
            MsgBox("You must Select a GRADE for each subjects!", MsgBoxStyle.Critical, "Error")

        End If
    End Sub
#End Region
End Class
